Partial Module FontTables
    ''' <summary>
    ''' Bounds are inclusive upper indices, so this holds 181 by 10001 entries.
    ''' </summary>
    Public CharacterMap(180, 10000) As Integer
    Public ShapeMap(180, 10000) As Integer
    Public ModifierMap(2, 10000) As Integer
    Public ContextualRules(180, 500, 2) As Integer
End Module
