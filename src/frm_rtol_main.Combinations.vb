' Loads a tab-separated data file into six groups of two-column string pairs in the shared array
' sEBEW_Combi, storing each group's size in its own count field (iAnzEB_SP through iAnzEW_PP). The
' radio button handlers set iEBEW or iPArt and then call Fill_LV, so the list is rebuilt from
' whatever these fields hold at that moment. The key handler limits txt_Nennmass to digits,
' backspace and at most one decimal point.
Partial Public Class frm_rtol_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row 1 holds the first group's count, and that many entry rows follow it. The next count row
    ''' sits two rows after the group's last entry. For example, a count of 3 fills group 0 from
    ''' rows 2 to 4, and ii + 2 = 6 is the next count row.
    ''' </summary>
    Private Sub TolLoad_Combinations()

        sFName = Application.StartupPath & "\data\tolc.rdb"
        DB_Load(sFName, vbTab)

        Dim i As Integer
        Dim ii As Integer
        ii = 1
        ' Val turns a non-numeric count into 0, which leaves that group empty, but the two-row
        ' skip still happens.
        iAnzEB_SP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEB_SP - 1
            ii = ii + 1
            sEBEW_Combi(0, i, 0) = sDB_Field(ii, 0)
            ' A leading line-feed (code 10) is removed from the first column. Asc raises an error
            ' on an empty string, so every first-column field must have at least one character.
            If Asc(Mid(sEBEW_Combi(0, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(0, i, 0) = Mid(sEBEW_Combi(0, i, 0), 2, Len(sEBEW_Combi(0, i, 0)) - 1)
            End If
            sEBEW_Combi(0, i, 1) = sDB_Field(ii, 1)
        Next
        ' Skips the row after the last entry so that ii lands on the next count row.
        ii = ii + 2

        iAnzEB_UP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEB_UP - 1
            ii = ii + 1
            sEBEW_Combi(1, i, 0) = sDB_Field(ii, 0)
            If Asc(Mid(sEBEW_Combi(1, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(1, i, 0) = Mid(sEBEW_Combi(1, i, 0), 2, Len(sEBEW_Combi(1, i, 0)) - 1)
            End If
            sEBEW_Combi(1, i, 1) = sDB_Field(ii, 1)
        Next
        ii = ii + 2

        iAnzEB_PP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEB_PP - 1
            ii = ii + 1
            sEBEW_Combi(2, i, 0) = sDB_Field(ii, 0)
            If Asc(Mid(sEBEW_Combi(2, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(2, i, 0) = Mid(sEBEW_Combi(2, i, 0), 2, Len(sEBEW_Combi(2, i, 0)) - 1)
            End If
            sEBEW_Combi(2, i, 1) = sDB_Field(ii, 1)
        Next
        ii = ii + 2

        iAnzEW_SP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEW_SP - 1
            ii = ii + 1
            sEBEW_Combi(3, i, 0) = sDB_Field(ii, 0)
            If Asc(Mid(sEBEW_Combi(3, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(3, i, 0) = Mid(sEBEW_Combi(3, i, 0), 2, Len(sEBEW_Combi(3, i, 0)) - 1)
            End If
            sEBEW_Combi(3, i, 1) = sDB_Field(ii, 1)
        Next
        ii = ii + 2

        iAnzEW_UP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEW_UP - 1
            ii = ii + 1
            sEBEW_Combi(4, i, 0) = sDB_Field(ii, 0)
            If Asc(Mid(sEBEW_Combi(4, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(4, i, 0) = Mid(sEBEW_Combi(4, i, 0), 2, Len(sEBEW_Combi(4, i, 0)) - 1)
            End If
            sEBEW_Combi(4, i, 1) = sDB_Field(ii, 1)
        Next
        ii = ii + 2

        iAnzEW_PP = Val(sDB_Field(ii, 0))

        For i = 0 To iAnzEW_PP - 1
            ii = ii + 1
            sEBEW_Combi(5, i, 0) = sDB_Field(ii, 0)
            If Asc(Mid(sEBEW_Combi(5, i, 0), 1, 1)) = 10 Then
                sEBEW_Combi(5, i, 0) = Mid(sEBEW_Combi(5, i, 0), 2, Len(sEBEW_Combi(5, i, 0)) - 1)
            End If
            ' The sixth group is the last one, so no skip follows it.
            sEBEW_Combi(5, i, 1) = sDB_Field(ii, 1)
        Next

    End Sub
#Region "Systemroutinen"

    Private Sub txt_Nennmass_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Nennmass.KeyPress

        Dim sTxt As String = txt_Nennmass.Text
        ' Setting e.Handled discards the key, so only digits, backspace, a point and a comma can
        ' get through.
        Select Case Asc(e.KeyChar)
            Case 48 To 57 ' numerisch
            Case 8 ' backspace

            Case 46 ' Punkt
                ' InStr returns 0 when there is no point, so any other value means a point already
                ' exists and the second one is rejected.
                If InStr(sTxt, ".") Then
                    e.Handled = True
                End If

            Case 44 ' Komma
                If InStr(sTxt, ".") <> 0 Then
                    e.Handled = True
                Else
                    ' A comma is turned into a point, so either separator ends up as a point in
                    ' the text.
                    e.KeyChar = "."
                End If
            Case Else ' nix anderes....
                e.Handled = True
        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and each run sets the field and calls
    ''' Fill_LV again.
    ''' </summary>
    Private Sub RadioButtonPS1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPS1.CheckedChanged
        iEBEW = 1
        Call Fill_LV()
    End Sub

    Private Sub RadioButtonPS2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPS2.CheckedChanged
        iEBEW = 2
        Call Fill_LV()
    End Sub

    ''' <summary>
    ''' iPArt takes the values 1 to 3 from these three buttons.
    ''' </summary>
    Private Sub RadioButtonPA1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPA1.CheckedChanged
        iPArt = 1
        Call Fill_LV()
    End Sub

    Private Sub RadioButtonPA2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPA2.CheckedChanged
        iPArt = 2
        Call Fill_LV()
    End Sub

    Private Sub RadioButtonPA3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPA3.CheckedChanged
        iPArt = 3
        Call Fill_LV()
    End Sub

#End Region

End Class
