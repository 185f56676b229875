''' <summary>
''' Lets the user write or change the properties and examples text kept for the fit named in
''' sPassung, held in the shared table sTolInfo. The shared flag bInfoVorhanden chooses the mode:
''' when it is set, both boxes load from and write back to row iTolInfoIndex; when it is clear, they
''' start empty and Apply appends a new row. Apply then tidies the row and calls TolInfoSave before
''' closing, while Cancel closes without touching the table.
''' </summary>
Public Class frm_evtatro_infoedit

    Private Sub frm_evtatro_infoedit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientSize = New System.Drawing.Size(432, 260)

        Language_Set()

        If bInfoVorhanden = False Then
            txt_Properties.Text = ""
            txt_Examples.Text = ""
        Else
            txt_Properties.Text = sTolInfo(iTolInfoIndex, 2)
            txt_Examples.Text = sTolInfo(iTolInfoIndex, 3)
        End If

        btn_Cancel.Focus()
    End Sub

    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click

        If bInfoVorhanden = False Then
            ' A new row goes one past the current count, so with three rows the entry lands in row
            ' 4 and iTolInfoIndex follows it; column 0 holds that row number as text and column 1
            ' the fit name.
            iTolInfoCount = iTolInfoCount + 1
            iTolInfoIndex = iTolInfoCount
            sTolInfo(iTolInfoIndex, 0) = iTolInfoIndex.ToString
            sTolInfo(iTolInfoIndex, 1) = sPassung
            sTolInfo(iTolInfoIndex, 2) = txt_Properties.Text
            sTolInfo(iTolInfoIndex, 3) = txt_Examples.Text
        Else
            sTolInfo(iTolInfoIndex, 2) = txt_Properties.Text
            sTolInfo(iTolInfoIndex, 3) = txt_Examples.Text
        End If

        sTolInfo(iTolInfoIndex, 2) = Trim(sTolInfo(iTolInfoIndex, 2))
        sTolInfo(iTolInfoIndex, 3) = Trim(sTolInfo(iTolInfoIndex, 3))

        ' Text that is empty after trimming is stored as "-", so neither saved field is ever
        ' blank.
        If sTolInfo(iTolInfoIndex, 2) = "" Then sTolInfo(iTolInfoIndex, 2) = "-"
        If sTolInfo(iTolInfoIndex, 3) = "" Then sTolInfo(iTolInfoIndex, 3) = "-"

        TolInfoSave()

        Me.Close()

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_InfoEdit(1) & sPassung & sLX_InfoEdit(2)
        Xlbl_Properties.Text = sLX_InfoEdit(3)
        Xlbl_Examples.Text = sLX_InfoEdit(4)

        btn_Cancel.Text = sLX_General(11)
        btn_Apply.Text = sLX_General(12)
    End Sub

    Private Sub txt_Properties_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Properties.KeyPress
        ' Only characters found in sTXT_Info are typed, Backspace and the clipboard shortcuts among
        ' them; any other key, the other control keys included, is dropped.
        If InStr(sTXT_Info, e.KeyChar) = 0 Then e.Handled = True
    End Sub

End Class
