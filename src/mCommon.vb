Option Explicit On

Module mCommon
    Public Sub Main()
        ' The first form closes itself once it has exported, or once it has opened the setup screen,
        ' which then runs until the user closes it.
        Application.Run(frmCynovikToAttache)
        If Not GetBoolArg("Export") Then Application.Run(frmAmendDiscounts)
        My.Settings.Save()
        My.Application.Log.DefaultFileLogWriter.Flush()
    End Sub

    Public Function GetBoolArg(ByRef strArgName As String) As Boolean
        Dim strArgs() As String
        Dim intArgLoop As Short
        strArgs = Split(UCase(Command()), " ")
        For intArgLoop = LBound(strArgs) To UBound(strArgs)
            With strArgs(intArgLoop)
                ' The first token containing the name anywhere wins, and it counts as True if TRUE
                ' appears anywhere in it.
                If InStr(1, strArgs(intArgLoop), UCase(strArgName)) > 0 Then
                    If InStr(strArgs(intArgLoop), "TRUE") Then
                        GetBoolArg = True
                    Else
                        GetBoolArg = False
                    End If
                    Exit Function
                End If
            End With
        Next
        GetBoolArg = False
    End Function

    Public Function GetArg(ByRef strArgName As String) As String
        'This function does the same as above, but it returns the value of the argument.

        Dim strArgs() As String
        Dim intArgLoop As Short
        Dim intEqualPos, intStringLen As Integer
        Dim strArgString, strArgVal As String
        ' Values containing spaces are cut at the first space.
        strArgs = Split(Command(), " ")
        For intArgLoop = LBound(strArgs) To UBound(strArgs)
            strArgString = strArgs(intArgLoop)
            intEqualPos = InStr(strArgString, "=")
            If InStr(1, UCase(strArgString), UCase(strArgName)) > 0 Then
                intStringLen = Len(strArgString) - intEqualPos
                ' InStr is 1-based, so Substring starts just after "=": "FILE=a.txt" gives 5,
                ' length 5, "a.txt". Without "=", the whole token is returned.
                strArgVal = strArgString.Substring(intEqualPos, intStringLen)
                GetArg = strArgVal
                Exit Function
            End If
        Next
        GetArg = ""
    End Function
End Module
