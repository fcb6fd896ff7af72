' Decides whether one computer's inventory record satisfies a single-condition alert query. The
' query text is split into a field word and an operator word. Whatever follows the operator
' becomes the comparison value. The field word, matched against the texts in AlertQueryText, picks
' which Computer property is tested. Text fields support case-insensitive equal, not-equal and
' wildcard operators, while physical memory also supports numeric greater and lower comparisons.
' The result starts false and is only ever raised to true, so an unrecognised field or operator
' yields false.
Imports CommonLibrary.ITAssetTool.DataType


Partial Module listener
    ''' <summary>
    ''' The function declares no return type, so callers receive the Boolean as an Object.
    ''' Alert.Query must hold a field, an operator and a delimited value separated by spaces. For
    ''' text fields the chosen Computer property must not be Nothing, because it is uppercased
    ''' before comparison.
    ''' </summary>
    Private Function VerificaAlertComputer(Alert As Alert, Computer As Computer)
        Dim status As Boolean = False
        '--------Verificao COMPUTER BASE----------'
        Dim items As String() = Alert.Query.Split(" ")
        ' IndexOf returns the first place the operator text appears anywhere in the query, and the
        ' value is cut from just after that place.
        Dim index = Alert.Query.IndexOf(items(1))
        Dim filter = items(1)
        ' Right keeps everything after the operator, and Trim removes only outer spaces, so spaces
        ' inside the value survive. Example: a 16-character query whose 1-character operator
        ' starts at index 9 keeps its last 16-9-1=6 characters, and Trim then drops the leading
        ' space.
        Dim value As String = Trim(Right(Alert.Query, Alert.Query.Length - index - filter.Length))
        ' This Remove and the next one strip the first and last characters, so the value must be
        ' wrapped in one delimiter on each side. A value shorter than two characters makes one of
        ' the Remove calls throw.
        value = value.Remove(0, 1)
        value = value.Remove(value.Length - 1)

        ' Each block below compares items(0) with one field text, and only matching blocks run.
        ' Inside a block, an operator that no Case lists leaves status false.
        If (items(0) = AlertQueryText.ComputerNameField()) Then
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    ' Both sides are uppercased, so equality ignores letter case: a stored pc-01
                    ' matches the value PC-01.
                    If (Computer.ComputerName.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                ' Not-equal leaves the Select on a case-insensitive match, which keeps status
                ' false, and otherwise sets status to true.
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.ComputerName.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                ' Every wildcard is removed to build the pattern. A leading wildcard means a
                ' suffix match and a trailing one means a prefix match. With both, the pattern may
                ' sit anywhere in the field. A value with no wildcard never matches.
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    ' Example: the value *01 gives varFilter 01, so PC-01 matches through this
                    ' suffix test. The value PC* gives PC and matches through the prefix test on
                    ' the next line.
                    If ((value.ToUpper().StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.ComputerName.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.ToUpper().EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.ComputerName.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.ToUpper().StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.ToUpper().EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.ComputerName.ToUpper().Contains(varFilter))) Then status = True
                ' The end operator is accepted but has no body, so it leaves status false; the
                ' model, system type and memory blocks do the same.
                Case AlertQueryText.EndOperator()
                    '-- End 
            End Select
        End If
        '---------Verificao MANUFACTURE------------'
        If (items(0) = AlertQueryText.ManufacturerField()) Then
            ' Manufacturer follows the computer-name rules but has no end-operator case, so that
            ' operator simply falls through with status false.
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.Manufacturer.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.Manufacturer.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.ToUpper().StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Manufacturer.ToUpper().EndsWith(varFilter))) Then status = True
                    ' The wildcard tests here check the value as given rather than uppercased,
                    ' while varFilter is still uppercased, so the field comparison stays
                    ' case-insensitive.
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Manufacturer.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Manufacturer.ToUpper().Contains(varFilter))) Then status = True
            End Select
        End If
        '---------Verificao COMPUTER MODEL------------'
        If (items(0) = AlertQueryText.ModelField()) Then
            ' Model uses the same equal, not-equal and wildcard rules as the computer name.
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.Model.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.Model.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Model.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Model.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Model.ToUpper().Contains(varFilter))) Then status = True
                Case AlertQueryText.EndOperator()
                    '-- End 
            End Select
        End If
        '---------- INFo  OS
        If (items(0) = AlertQueryText.SystemTypeField()) Then
            ' The system type is matched as text with the same case-insensitive rules, including
            ' the empty end-operator case.
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.SystemType.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.SystemType.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()

                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.SystemType.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.SystemType.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.SystemType.ToUpper().Contains(varFilter))) Then status = True
                Case AlertQueryText.EndOperator()
                    '-- End
            End Select
        End If
        '---------Verificao Memoria------------'
        If (items(0) = AlertQueryText.MemoryField()) Then
            Select Case filter
                ' Memory is the only field with ordering operators, and they convert both sides
                ' with Val, which reads only a leading number. So 16 GB becomes 16, and text with
                ' no leading digits becomes 0. A stored 8 against the value 16 makes lower true
                ' and higher false.
                Case AlertQueryText.HigherOperator()
                    '-- Higher

                    If (Val(Computer.PhisycalMemory) > Val(value)) Then status = True
                Case AlertQueryText.EqualHigherOperator()
                    '-- Equal Higher

                    If (Val(Computer.PhisycalMemory) >= Val(value)) Then status = True
                Case AlertQueryText.LowerOperator()
                    '-- Majors

                    If (Val(Computer.PhisycalMemory) < Val(value)) Then status = True
                Case AlertQueryText.EqualLowerOperator()
                    '-- Equal Majors

                    If (Val(Computer.PhisycalMemory) <= Val(value)) Then status = True
                ' Equal and not-equal compare the raw strings instead of numbers, so 16 and 16.0
                ' count as different and letter case matters.
                Case AlertQueryText.EqualOperator()
                    '-- Equal

                    If (Computer.PhisycalMemory = value) Then status = True
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.PhisycalMemory = value) Then
                        Exit Select
                    End If
                    status = True
                ' Nothing is uppercased in the memory wildcard match, so unlike the other fields
                ' it is case-sensitive.
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.PhisycalMemory.EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.PhisycalMemory.StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.PhisycalMemory.Contains(varFilter))) Then status = True
                Case AlertQueryText.EndOperator()
                    '-- End 
            End Select
        End If
        '--------Verificao WINFIREWALL BASE----------'
        If (items(0) = AlertQueryText.WinFirewallField()) Then
            ' The firewall, antivirus and enable fields reuse the text rules without an
            ' end-operator case.
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.WinFirewall.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.WinFirewall.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.WinFirewall.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.WinFirewall.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.WinFirewall.ToUpper().Contains(varFilter))) Then status = True
            End Select
        End If
        '--------Verificao antivirus BASE----------'
        If (items(0) = AlertQueryText.AntivirusField()) Then
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.Antivirus.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.Antivirus.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Antivirus.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Antivirus.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Antivirus.ToUpper().Contains(varFilter))) Then status = True
            End Select
        End If
        '--------Verificao Enable----------'
        If (items(0) = AlertQueryText.EnableField()) Then
            ' Enable is compared as text, so the value must match the stored wording apart from
            ' letter case.
            Select Case filter
                Case AlertQueryText.EqualOperator()
                    '-- Equal
                    If (Computer.Enable.ToUpper() = value.ToUpper()) Then
                        status = True
                    End If
                Case AlertQueryText.NotEqualOperator()
                    '-- Founded
                    If (Computer.Enable.ToUpper() = value.ToUpper()) Then
                        Exit Select
                    End If
                    status = True
                Case AlertQueryText.LikeOperator()
                    '-- Begin
                    Dim varFilter As String = value.ToUpper().Replace(AlertQueryText.WildcardSymbol(), AlertQueryText.EmptyText())
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Enable.ToUpper().EndsWith(varFilter))) Then status = True
                    If ((value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Enable.ToUpper().StartsWith(varFilter))) Then status = True
                    If ((value.StartsWith(AlertQueryText.WildcardSymbol())) AndAlso (value.EndsWith(AlertQueryText.WildcardSymbol())) AndAlso (Computer.Enable.ToUpper().Contains(varFilter))) Then status = True
            End Select
        End If


        ' status is true only when the parsed field and operator reached a block whose test
        ' passed.
        Return status

    End Function


End Module
