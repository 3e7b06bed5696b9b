' Builds readable names for types, fields and methods using reflection. FormatType walks up the
' chain of declaring types so that a nested type is prefixed by its outer types, and only the
' outermost type adds its namespace. FormatField and FormatMethod both start from FormatType on
' the member's declaring type. Separators come from StringTable, while flags and loop values come
' from EmbeddedData, so the exact output depends on those stored values.
Imports System.Reflection
Imports System.Text

Friend NotInheritable Class TypeNameFormatter

    ''' <summary>
    ''' Computed once when the class is first initialized; any nonzero stored value counts as
    ''' enabled.
    ''' </summary>
    Friend Shared _isEnabled As Boolean = EmbeddedData.ReadInt32(222584) <> 0

    Public Shared ReadOnly Property IsEnabled As Boolean
        Get
            Return _isEnabled
        End Get
    End Property

    Public Shared Function FormatType(ByVal type As Type) As String
        ' This overload lets a stored EmbeddedData flag, not the caller, choose the nested
        ' separator.
        FormatType = FormatType(type, EmbeddedData.ReadInt32(222548) <> 0)
    End Function

    Public Shared Function FormatType(ByVal type As Type, ByVal useNestedSeparator As Boolean) As String
        ' Each nesting level adds one recursive call, then appends the chosen separator and its
        ' own name.
        If type.DeclaringType IsNot Nothing Then
            Return FormatType(type.DeclaringType, useNestedSeparator) & If(useNestedSeparator, StringTable.GetString(845088), StringTable.GetString(48356)) & type.Name
        End If
        ' If Namespace is Nothing, VB's & operator treats it as an empty string.
        Return type.Namespace & StringTable.GetString(48356) & type.Name
    End Function

    Public Shared Function FormatField(ByVal field As FieldInfo) As String
        ' Fields use their own stored flag for the nested separator.
        FormatField = FormatType(field.DeclaringType, EmbeddedData.ReadInt32(222552) <> 0) & StringTable.GetString(48356) & field.Name

    End Function

    Public Shared Function FormatMethod(ByVal method As MethodInfo) As String
        Dim builder = New StringBuilder()

        builder.Append(FormatType(method.DeclaringType, EmbeddedData.ReadInt32(222556) <> 0))
        builder.Append(StringTable.GetString(48356))
        builder.Append(method.Name)

        If method.IsGenericMethod Then
            Dim genericArguments = method.GetGenericArguments()

            builder.Append(StringTable.GetString(849199))

            ' The start index, separator threshold and step all come from EmbeddedData.
            Dim index As Integer = EmbeddedData.ReadInt32(222560)
            While index < genericArguments.Length

                ' A separator goes before each argument whose index exceeds the stored threshold.
                If index > EmbeddedData.ReadInt32(222564) Then
                    builder.Append(StringTable.GetString(36914))
                End If

                builder.Append(genericArguments(index).Name)

                index += EmbeddedData.ReadInt32(222568)
            End While

            builder.Append(StringTable.GetString(60490))

        End If

        builder.Append(StringTable.GetString(19842))

        Dim parameters = method.GetParameters()

        Dim i As Integer = EmbeddedData.ReadInt32(222572)
        While i < parameters.Length

            If i > EmbeddedData.ReadInt32(222576) Then
                builder.Append(StringTable.GetString(809948))
            End If

            ' This fallback name is used when ParameterType is Nothing.
            Dim typeName = StringTable.GetString(850662)

            If parameters(i).ParameterType IsNot Nothing Then
                typeName = parameters(i).ParameterType.Name
            End If

            ' Each parameter is written as its short type name, a separator, then its name.
            builder.Append(typeName & StringTable.GetString(96991) & parameters(i).Name)

            i += EmbeddedData.ReadInt32(222580)
        End While

        builder.Append(StringTable.GetString(43269))


        Return builder.ToString()
    End Function


End Class
