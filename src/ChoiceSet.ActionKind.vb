' Gives ChoiceSet a set of numbered action codes, each also reachable under a descriptive alias.
Partial Public NotInheritable Class ChoiceSet
    Enum ActionKind
        Option1 = 1
        Option2 = 2
        Option3 = 3
        Option98 = 98
        Option99 = 99
        ''' <summary>
        ''' Aliases share their option's value, so Add equals Option1 (both 1) and AddColumn equals
        ''' Option99.
        ''' </summary>
        Add = Option1
        Update = Option2
        Delete = Option3
        CopyFromUser = Option98
        AddColumn = Option99
    End Enum
End Class
