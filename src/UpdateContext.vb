''' <summary>The settings that ChoiceSet's upgrade backup passes as its description: the same title that Settings.vb's backup passes as SessionSettings.Value.</summary>
Friend NotInheritable Class UpdateContext
    Friend NotInheritable Class Settings
        Friend Shared ReadOnly Property Current As Object
            Get
                Return SessionSettings.Value
            End Get
        End Property
    End Class
End Class
