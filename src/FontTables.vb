Partial Module FontTables
    ''' <summary>
    ''' Bounds are inclusive upper indices, so this holds 181 by 10001 entries.
    ''' </summary>
    Public CharacterMap(180, 10000) As Integer
    ''' <summary>
    ''' Same shape as CharacterMap; FillCodeMaps sets every cell to its own column index, so each
    ''' font row starts as a pass-through table.
    ''' </summary>
    Public ShapeMap(180, 10000) As Integer
    ''' <summary>
    ''' FillCodeMaps writes only rows 0 and 1; row 2 is never written here, so it keeps the Integer
    ''' default of 0 in every column.
    ''' </summary>
    Public ModifierMap(2, 10000) As Integer
    ''' <summary>
    ''' Holds 181 by 501 by 3 entries, none of which FillCodeMaps writes.
    ''' </summary>
    Public ContextualRules(180, 500, 2) As Integer

    ''' <summary>
    ''' Fills CharacterMap and ShapeMap with the identity in every font row, and ModifierMap rows 0
    ''' (Akhar code to Unicode) and 1 (Unicode to Akhar code) with the identity, then with the
    ''' Akhar layout's letters, signs, digits and dandas; CharacterMap's Raavi row (149) then takes
    ''' ModifierMap row 1. FillContextualRules runs after it.
    ''' </summary>
    Public Sub FillCodeMaps()
        ' Each font row gets every code mapped to itself, for example CharacterMap(5, 65) = 65, so
        ' any code not overwritten later passes through unchanged. That is about 1.8 million
        ' writes per array.
        Dim row As Integer, code As Integer
        For row = 0 To 180
            For code = 0 To 10000
                CharacterMap(row, code) = code
                ShapeMap(row, code) = code
            Next
        Next
        ' Row 2 is left out, so only rows 0 and 1 start as the identity.
        For code = 0 To 10000
            ModifierMap(0, code) = code
            ModifierMap(1, code) = code
        Next

        ' Each pair writes the forward entry and then its inverse, so a round trip returns the
        ' start code: 69 goes through row 0 to &HA05 (2565), and row 1 at 2565 gives 69. Row 1 at
        ' 69 itself stays 69. Every source code here is at most 220 and every target at least
        ' &H964, so no write lands on another's index, and the pairs can be reordered without
        ' changing the result.
        ModifierMap(0, 69) = &HA05
        ModifierMap(1, &HA05) = 69
        ModifierMap(0, 97) = &HA73
        ModifierMap(1, &HA73) = 97
        ModifierMap(0, 101) = &HA72
        ModifierMap(1, &HA72) = 101
        ModifierMap(0, 119) = &HA3E
        ModifierMap(1, &HA3E) = 119
        ModifierMap(0, 105) = &HA3F
        ModifierMap(1, &HA3F) = 105
        ModifierMap(0, 73) = &HA40
        ModifierMap(1, &HA40) = 73
        ModifierMap(0, 117) = &HA41
        ModifierMap(1, &HA41) = 117
        ModifierMap(0, 85) = &HA42
        ModifierMap(1, &HA42) = 85
        ModifierMap(0, 121) = &HA47
        ModifierMap(1, &HA47) = 121
        ModifierMap(0, 89) = &HA48
        ModifierMap(1, &HA48) = 89
        ModifierMap(0, 111) = &HA4B
        ModifierMap(1, &HA4B) = 111
        ModifierMap(0, 79) = &HA4C
        ModifierMap(1, &HA4C) = 79
        ModifierMap(0, 77) = &HA70
        ModifierMap(1, &HA70) = 77
        ' This is the only forward entry without an inverse. Both 77 and 192 reach &HA70 through
        ' row 0, but row 1 at &HA70 keeps 77 from the line above, so 192 does not survive a round
        ' trip.
        ModifierMap(0, 192) = &HA70
        ModifierMap(0, 78) = &HA02
        ModifierMap(1, &HA02) = 78
        ModifierMap(0, 83) = &HA71
        ModifierMap(1, &HA71) = 83
        ModifierMap(0, 76) = &HA3C
        ModifierMap(1, &HA3C) = 76
        ModifierMap(0, 110) = &HA28
        ModifierMap(1, &HA28) = 110
        ModifierMap(0, 115) = &HA38
        ModifierMap(1, &HA38) = 115
        ModifierMap(0, 75) = &HA16
        ModifierMap(1, &HA16) = 75
        ModifierMap(0, 103) = &HA17
        ModifierMap(1, &HA17) = 103
        ModifierMap(0, 106) = &HA1C
        ModifierMap(1, &HA1C) = 106
        ModifierMap(0, 80) = &HA2B
        ModifierMap(1, &HA2B) = 80
        ModifierMap(0, 108) = &HA32
        ModifierMap(1, &HA32) = 108
        ModifierMap(0, 200) = &HA36
        ModifierMap(1, &HA36) = 200
        ModifierMap(0, 201) = &HA59
        ModifierMap(1, &HA59) = 201
        ModifierMap(0, 202) = &HA5A
        ModifierMap(1, &HA5A) = 202
        ModifierMap(0, 203) = &HA5B
        ModifierMap(1, &HA5B) = 203
        ModifierMap(0, 204) = &HA5E
        ModifierMap(1, &HA5E) = 204
        ModifierMap(0, 220) = &HA33
        ModifierMap(1, &HA33) = 220
        ModifierMap(0, 107) = &HA15
        ModifierMap(1, &HA15) = 107
        ModifierMap(0, 71) = &HA18
        ModifierMap(1, &HA18) = 71
        ModifierMap(0, 124) = &HA19
        ModifierMap(1, &HA19) = 124
        ModifierMap(0, 99) = &HA1A
        ModifierMap(1, &HA1A) = 99
        ModifierMap(0, 67) = &HA1B
        ModifierMap(1, &HA1B) = 67
        ModifierMap(0, 74) = &HA1D
        ModifierMap(1, &HA1D) = 74
        ModifierMap(0, 92) = &HA1E
        ModifierMap(1, &HA1E) = 92
        ModifierMap(0, 116) = &HA1F
        ModifierMap(1, &HA1F) = 116
        ModifierMap(0, 84) = &HA20
        ModifierMap(1, &HA20) = 84
        ModifierMap(0, 102) = &HA21
        ModifierMap(1, &HA21) = 102
        ModifierMap(0, 70) = &HA22
        ModifierMap(1, &HA22) = 70
        ModifierMap(0, 120) = &HA23
        ModifierMap(1, &HA23) = 120
        ModifierMap(0, 113) = &HA24
        ModifierMap(1, &HA24) = 113
        ModifierMap(0, 81) = &HA25
        ModifierMap(1, &HA25) = 81
        ModifierMap(0, 100) = &HA26
        ModifierMap(1, &HA26) = 100
        ModifierMap(0, 68) = &HA27
        ModifierMap(1, &HA27) = 68
        ModifierMap(0, 112) = &HA2A
        ModifierMap(1, &HA2A) = 112
        ModifierMap(0, 98) = &HA2C
        ModifierMap(1, &HA2C) = 98
        ModifierMap(0, 66) = &HA2D
        ModifierMap(1, &HA2D) = 66
        ModifierMap(0, 109) = &HA2E
        ModifierMap(1, &HA2E) = 109
        ModifierMap(0, 88) = &HA2F
        ModifierMap(1, &HA2F) = 88
        ModifierMap(0, 114) = &HA30
        ModifierMap(1, &HA30) = 114
        ModifierMap(0, 118) = &HA35
        ModifierMap(1, &HA35) = 118
        ModifierMap(0, 86) = &HA5C
        ModifierMap(1, &HA5C) = 86
        ModifierMap(0, 104) = &HA39
        ModifierMap(1, &HA39) = 104
        ModifierMap(0, 65) = &HA13
        ModifierMap(1, &HA13) = 65
        ' The ten digit codes 48 to 57 map to consecutive targets, each being the code plus 2614.
        ' For example, 53 goes to &HA6B (2667) and back to 53.
        ModifierMap(0, 48) = &HA66
        ModifierMap(1, &HA66) = 48
        ModifierMap(0, 49) = &HA67
        ModifierMap(1, &HA67) = 49
        ModifierMap(0, 50) = &HA68
        ModifierMap(1, &HA68) = 50
        ModifierMap(0, 51) = &HA69
        ModifierMap(1, &HA69) = 51
        ModifierMap(0, 52) = &HA6A
        ModifierMap(1, &HA6A) = 52
        ModifierMap(0, 53) = &HA6B
        ModifierMap(1, &HA6B) = 53
        ModifierMap(0, 54) = &HA6C
        ModifierMap(1, &HA6C) = 54
        ModifierMap(0, 55) = &HA6D
        ModifierMap(1, &HA6D) = 55
        ModifierMap(0, 56) = &HA6E
        ModifierMap(1, &HA6E) = 56
        ModifierMap(0, 57) = &HA6F
        ModifierMap(1, &HA6F) = 57
        ' These two targets, &H964 (2404) and &H965 (2405), lie below the &HA00 block used by
        ' every other pair, but they are inverted the same way.
        ModifierMap(0, 91) = &H964
        ModifierMap(1, &H964) = 91
        ModifierMap(0, 93) = &H965
        ModifierMap(1, &H965) = 93
        ' This loop must stay after all pair writes, or row 149 would copy only the identity.
        ' Afterwards CharacterMap(149, &HA05) = 69, while every code without a pair still maps to
        ' itself. All other font rows keep the identity.
        For code = 0 To 10000
            CharacterMap(149, code) = ModifierMap(1, code)
        Next
    End Sub
End Module
