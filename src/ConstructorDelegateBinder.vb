Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Reflection.Emit

''' <summary>
''' Fills static delegate fields of a type with delegates that construct objects through one
''' resolved constructor.
''' </summary>
Friend NotInheritable Class ConstructorDelegateBinder
    Private Shared ReadOnly _moduleHandle As ModuleHandle

    Shared Sub New()
        If Type.GetTypeFromHandle(MulticastDelegateTypeHandles.TypeHandleOfMulticastDelegate()) IsNot Nothing Then
            _moduleHandle = Assembly.GetExecutingAssembly().GetModules()(0).ModuleHandle
        End If
    End Sub

    Public Shared Sub BindConstructorDelegates(ByVal typeToken As Integer, ByVal methodToken As Integer, ByVal ownerToken As Integer)
        Dim delegateType As Type = Type.GetTypeFromHandle(_moduleHandle.ResolveTypeHandle(typeToken))
        ' When ownerToken equals 16777215 the method is resolved without a type handle;
        ' otherwise ownerToken supplies one.
        Dim method As MethodBase = If(ownerToken = 16777215, MethodBase.GetMethodFromHandle(_moduleHandle.ResolveMethodHandle(methodToken)), MethodBase.GetMethodFromHandle(_moduleHandle.ResolveMethodHandle(methodToken), _moduleHandle.ResolveTypeHandle(ownerToken)))
        Dim constructor As ConstructorInfo = ConstructorInfoCaster.ToConstructorInfo(method)
        ' Every matching field gets the same delegate. A failing field is skipped silently and
        ' keeps its old value.
        For Each fld In delegateType.GetFields(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.GetField)
            Try
                Dim parameters = constructor.GetParameters()
                Dim count As Integer = ParameterInfoLengths.CountParameterInfos(parameters)
                Dim parameterTypes(count - 1) As Type
                Dim i As Integer

                For i = 0 To count - 1
                    parameterTypes(i) = parameters(i).ParameterType
                Next

                ' skipVisibility True lets the generated IL call non-public constructors.
                Dim dynamicMethod As DynamicMethod = New DynamicMethod(String.Empty, constructor.DeclaringType, parameterTypes, delegateType, True)
                Dim il As ILGenerator = dynamicMethod.GetILGenerator()
                If count > 0 Then
                    il.Emit(OpCodes.Ldarg_0)
                End If

                If count > 1 Then
                    il.Emit(OpCodes.Ldarg_1)
                End If

                If count > 2 Then
                    il.Emit(OpCodes.Ldarg_2)
                End If

                If count > 3 Then
                    il.Emit(OpCodes.Ldarg_3)
                End If

                If count > 4 Then
                    i = 4
                    Do While i < count
                        il.Emit(OpCodes.Ldarg_S, CByte(i))
                        i += 1
                    Loop
                End If

                il.Emit(OpCodes.Newobj, constructor)
                il.Emit(OpCodes.Ret)
                ' Throws if delegateType's signature does not match the constructor. The empty
                ' Catch absorbs that.
                fld.SetValue(Nothing, dynamicMethod.CreateDelegate(delegateType))
            Catch
            End Try

        Next

    End Sub
End Class
