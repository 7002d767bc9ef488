''' <summary>
''' This is the history window that Form1.Button2_Click fills.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the selected history entry by treating Form1.TextBox2 as consecutive 13-line blocks,
    ''' one block per list item, and copying the block's first 11 lines here.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' Clearing first means a failed length check leaves the box empty instead of showing the
        ' previous entry.
        TextBox1.Clear()

        Dim item = ListBox1.SelectedIndex

        ' A negative index means nothing is selected, so the box stays cleared.
        If (item >= 0 AndAlso Form1.TextBox2.Lines.Length >= (13 * item + 11)) Then

            TextBox1.Text = (Form1.TextBox2.Lines(13 * item) & vbNewLine & Form1.TextBox2.Lines(13 * item + 1) & vbNewLine & _
                        Form1.TextBox2.Lines(13 * item + 2) & vbNewLine & Form1.TextBox2.Lines(13 * item + 3) & vbNewLine & _
                        Form1.TextBox2.Lines(13 * item + 4) & vbNewLine & Form1.TextBox2.Lines(13 * item + 5) & vbNewLine & _
                        Form1.TextBox2.Lines(13 * item + 6) & vbNewLine & Form1.TextBox2.Lines(13 * item + 7) & vbNewLine & _
                        Form1.TextBox2.Lines(13 * item + 8) & vbNewLine & Form1.TextBox2.Lines(13 * item + 9) & vbNewLine & _
                        Form1.TextBox2.Lines(13 * item + 10))

        End If
    End Sub
End Class
