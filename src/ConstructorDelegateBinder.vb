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

    Public Shared Sub BindConstructorDelegates(ByVal t As Integer, ByVal m As Integer, ByVal g As Integer)
        Dim dt As Type = Type.GetTypeFromHandle(_moduleHandle.ResolveTypeHandle(t))
        ' When g equals 16777215 the method is resolved without a type handle; otherwise g
        ' supplies one.
        Dim dm As MethodBase = If(g = 16777215, MethodBase.GetMethodFromHandle(_moduleHandle.ResolveMethodHandle(m)), MethodBase.GetMethodFromHandle(_moduleHandle.ResolveMethodHandle(m), _moduleHandle.ResolveTypeHandle(g)))
        Dim ctr As ConstructorInfo = ConstructorInfoCaster.ToConstructorInfo(dm)
        ' Every matching field gets the same delegate. A failing field is skipped silently and
        ' keeps its old value.
        For Each fld In dt.GetFields(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.GetField)
            Try
                Dim psi = ctr.GetParameters()
                Dim cnt As Integer = ParameterInfoLengths.CountParameterInfos(psi)
                Dim ptp(cnt - 1) As Type
                Dim i As Integer

                For i = 0 To cnt - 1
                    ptp(i) = psi(i).ParameterType
                Next

                ' skipVisibility True lets the generated IL call non-public constructors.
                Dim mtd As DynamicMethod = New DynamicMethod(String.Empty, ctr.DeclaringType, ptp, dt, True)
                Dim cgn As ILGenerator = mtd.GetILGenerator()
                If cnt > 0 Then
                    cgn.Emit(OpCodes.Ldarg_0)
                End If

                If cnt > 1 Then
                    cgn.Emit(OpCodes.Ldarg_1)
                End If

                If cnt > 2 Then
                    cgn.Emit(OpCodes.Ldarg_2)
                End If

                If cnt > 3 Then
                    cgn.Emit(OpCodes.Ldarg_3)
                End If

                If cnt > 4 Then
                    i = 4
                    Do While i < cnt
                        cgn.Emit(OpCodes.Ldarg_S, CByte(i))
                        i += 1
                    Loop
                End If

                cgn.Emit(OpCodes.Newobj, ctr)
                cgn.Emit(OpCodes.Ret)
                ' Throws if dt's signature does not match the constructor. The empty Catch absorbs
                ' that.
                Dim rslt As [Delegate] = mtd.CreateDelegate(dt)
                fld.SetValue(Nothing, rslt)
            Catch
            End Try

        Next

    End Sub
End Class
