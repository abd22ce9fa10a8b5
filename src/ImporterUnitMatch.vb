''' <summary>
''' The dispatch importers find a unit's run-time lines with LineHasUnit, or LineStartsWithUnit where the unit must
''' begin the line: the unit must stand in the line as a whole name, with no letter or digit on either side, so "E1"
''' does not match a line of "E11".
''' </summary>
Module ImporterUnitMatch
    Friend Function LineHasUnit(ByVal Line As String, ByVal ApparatusText As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(Line, "(?<![A-Za-z0-9])" & System.Text.RegularExpressions.Regex.Escape(ApparatusText) & "(?![A-Za-z0-9])")
    End Function

    Friend Function LineStartsWithUnit(ByVal Line As String, ByVal ApparatusText As String) As Boolean
        Return Mid(Line, 1, ApparatusText.Length) = ApparatusText AndAlso Not Char.IsLetterOrDigit(Line & " ", ApparatusText.Length)
    End Function

    ''' <summary>
    ''' Finds a unit word of an address (APT, RM, LOT) standing as a word of its own, so "CAMELOT" or "BAPTIST" holds
    ''' none; a digit may follow it ("APT4"). The last one is found, or the first where Last is False.
    ''' </summary>
    Friend Function FindUnitWord(ByVal Address As String, ByVal Word As String, Optional ByVal Last As Boolean = True) As System.Text.RegularExpressions.Match
        Return System.Text.RegularExpressions.Regex.Match(Address, "(?<![A-Z0-9])" & Word & "(?![A-Z])", If(Last, System.Text.RegularExpressions.RegexOptions.RightToLeft, System.Text.RegularExpressions.RegexOptions.None))
    End Function
End Module
