''' <summary>
''' Text and number formatting helpers, plus a caret fix for text boxes. FormatSting_14 strips every
''' character outside a fixed set of ASCII letters, digits, space and some punctuation, then cuts
''' the result to 14 characters. Format_IntToString renders an Int16 as upper-case hex of a fixed
''' width. KeepCaretsInText walks a control tree once and attaches Caret_MouseUp to each text box it
''' finds.
''' </summary>
Module Formating
    ' Any changes must also be applied to WebBrowser1_ScriptInterop_Finished, within the main form.
    Public Function FormatSting_14(ByVal StringToFormat As String) As String
        Dim strData As String = StringToFormat

' Each removal jumps back here, so scanning restarts at the first character with a fresh length.
' The For bound is fixed when the loop starts, so carrying on after a removal would skip a
' character and run past the end.
dontstop:
        Dim objLength As Object = strData.Length

        ' Null input throws on Length. Empty input, or input whose characters are all removed,
        ' returns Nothing rather than an empty string.
        If (objLength = 0) Then
            Return (Nothing)
        End If

        For zz As Int32 = 1 To objLength
            Select Case strData.Substring(zz - 1, 1)
                Case "q"
                Case "Q"
                Case "w"
                Case "W"
                Case "e"
                Case "E"
                Case "r"
                Case "R"
                Case "t"
                Case "T"
                Case "y"
                Case "Y"
                Case "u"
                Case "U"
                Case "i"
                Case "I"
                Case "o"
                Case "O"
                Case "p"
                Case "P"
                Case "a"
                Case "A"
                Case "s"
                Case "S"
                Case "d"
                Case "D"
                Case "f"
                Case "F"
                Case "g"
                Case "G"
                Case "h"
                Case "H"
                Case "j"
                Case "J"
                Case "k"
                Case "K"
                Case "l"
                Case "L"
                Case "z"
                Case "Z"
                Case "x"
                Case "X"
                Case "c"
                Case "C"
                Case "v"
                Case "V"
                Case "b"
                Case "B"
                Case "n"
                Case "N"
                Case "m"
                Case "M"
                Case "1"
                Case "2"
                Case "3"
                Case "4"
                Case "5"
                Case "6"
                Case "7"
                Case "8"
                Case "9"
                Case "0"
                Case "("
                Case ")"
                Case "-"
                Case "+"
                Case "-"
                Case "="
                Case "{"
                Case "}"
                Case "["
                Case "]"
                Case "'"
                Case "`"
                Case ","
                Case "."
                Case "<"
                Case ">"
                Case "/"
                Case "\"
                Case " "
                Case Else
                    strData = strData.Remove(zz - 1, 1)
                    GoTo dontstop
            End Select
        Next zz

        ' This loop runs at most once. For example, "Living Room: 12!" loses ':' and '!' and stays
        ' whole as "Living Room 12", while "Kitchen Lights 2" is cut to "Kitchen Lights".
        While (strData.Length > 14)
            strData = strData.Substring(0, 14)
        End While

        Return (strData)

    End Function

    ''' <summary>
    ''' Formats an Integer to String
    ''' </summary>
    Public Function Format_IntToString(ByVal intData As Int16, ByVal intLength As Int16) As String
        Dim strData As String
        ' A negative value gives its 16-bit two's complement, so -1 gives "ffff". Extra leading
        ' digits are dropped and short results are zero-padded. For example, 255 at length 4 gives
        ' "00FF", and 4096 at length 2 gives "00".
        strData = Convert.ToString(intData, 16)

        While strData.Length > intLength
            strData = strData.Remove(0, 1)
        End While

        While strData.Length < intLength
            strData = "0" & strData
        End While

        strData = strData.ToUpper()
        Return (strData)

    End Function

    ''' <summary>
    ''' Under Mono a click right on the end of a one-character text puts the caret past it, where
    ''' BackSpace, Delete or typing throws inside Mono. After each click in a text box of the form
    ''' (also the text part of a NumericUpDown) the caret is put back at the end of the text.
    ''' </summary>
    Public Sub KeepCaretsInText(ByVal parent As Control)
        For Each box As Control In parent.Controls
            If TypeOf box Is TextBoxBase Then AddHandler box.MouseUp, AddressOf Caret_MouseUp
            ' The recursion reaches text boxes inside containers and the edit part of a
            ' NumericUpDown. Controls added after this call get no handler.
            KeepCaretsInText(box)
        Next
    End Sub

    Private Sub Caret_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim box As TextBoxBase = CType(sender, TextBoxBase)
        If box.SelectionStart > box.TextLength Then box.SelectionStart = box.TextLength
    End Sub

End Module
