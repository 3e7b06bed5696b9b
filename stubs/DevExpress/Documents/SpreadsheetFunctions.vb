' Stands in for DevExpress: DevExpress.Spreadsheet.Functions, the interface of custom worksheet functions.
Imports System.Globalization
Namespace DevExpress.Spreadsheet.Functions
    Public Enum ParameterType
        Value
        Reference
        Array
        Any
        [String]
    End Enum
    Public Enum ParameterAttributes
        None
        Required
        [Optional]
    End Enum
    Public Class ParameterInfo
        Public Sub New(type As ParameterType, Optional attributes As ParameterAttributes = ParameterAttributes.None)
            Me.Type = type
            Me.Attributes = attributes
        End Sub
        Public ReadOnly Property Type As ParameterType
        Public ReadOnly Property Attributes As ParameterAttributes
    End Class
    Public Class ParameterValue
        Friend ReadOnly Value As Object
        Friend Sub New(value As Object)
            Me.Value = value
        End Sub
        Public ReadOnly Property IsError As Boolean
            Get
                Return TypeOf Value Is Exception
            End Get
        End Property
        Public ReadOnly Property NumericValue As Double
            Get
                Return CDbl(Value)
            End Get
        End Property
        Public Shared Widening Operator CType(value As String) As ParameterValue
            Return New ParameterValue(value)
        End Operator
    End Class
    Public Class EvaluationContext
    End Class
    Public Interface IFunction
        ReadOnly Property Name As String
        ReadOnly Property Parameters As ParameterInfo()
        ReadOnly Property ReturnType As ParameterType
        ReadOnly Property Volatile As Boolean
        Function Evaluate(parameters As IList(Of ParameterValue), context As EvaluationContext) As ParameterValue
        Function GetName(culture As CultureInfo) As String
    End Interface
    Public Interface ICustomFunction
        Inherits IFunction
    End Interface
End Namespace
