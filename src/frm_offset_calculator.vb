Public Class frm_offset_calculator
    Private Sub btn_sub_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles btn_sub.Click
        ' Only an empty box is skipped.
        If txt_code_address.Text = "" Then Exit Sub
        If txt_offset.Text = "" Then Exit Sub
        Dim code_address  As Integer
        Dim offset  As Integer
        Dim answer As Long

        ' ToInt32 with base 16 reads up to eight hex digits. Values from 80000000 up come back
        ' negative. Text that is not hex, a space or a minus sign included, clears the answer.
        Try
            code_address = Convert.ToInt32(txt_code_address.Text, 16)
            offset = Convert.ToInt32(txt_offset.Text, 16)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            txt_answer.Text = ""
            Exit Sub
        End Try
        ' Worked out in Long and kept to the low 32 bits, so the answer wraps as an address does:
        ' 80000000 - 1 = 7fffffff, and 10 - 20 shows in two's complement as fffffff0.
        answer = (CLng(code_address) - offset) And &HFFFFFFFFL

        ' Pads short results with zeros, e.g. "1a" becomes "0000001a".
        txt_answer.Text = Convert.ToString(answer, 16).PadLeft(8, "0"c)
    End Sub

    Private Sub btn_add_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles btn_add.Click
        If txt_code_address.Text = "" Then Exit Sub
        If txt_offset.Text = "" Then Exit Sub
        Dim code_address  As Integer
        Dim offset  As Integer
        Dim answer As Long

        Try
            code_address = Convert.ToInt32(txt_code_address.Text, 16)
            offset = Convert.ToInt32(txt_offset.Text, 16)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            txt_answer.Text = ""
            Exit Sub
        End Try
        ' Wraps in 32 bits as well: 7FFFFFFF + 1 = 80000000.
        answer = (CLng(code_address) + offset) And &HFFFFFFFFL
        txt_answer.Text = Convert.ToString(answer, 16).PadLeft(8, "0"c)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles CopyToolStripMenuItem.Click
        txt_code_address.Copy()

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles PasteToolStripMenuItem.Click
        txt_code_address.Paste()

    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        txt_offset.Copy()

    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender  As System.Object, _
                                   ByVal e  As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        txt_offset.Paste()

    End Sub


End Class
