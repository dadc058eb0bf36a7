Imports System.IO
Public Class CardEditorForm
    ''' <summary>
    ''' Each handler opens its own stream into this field and closes it before returning, so no
    ''' stream stays open between events.
    ''' </summary>
    Dim br As FileStream
    Dim bw As FileStream
    Dim index As String
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        index = ComboBox1.Text
        ' The card number itself is the file name, relative to the working directory.
        br = File.Open(index, FileMode.Open, FileAccess.Read)
        lblFileStatus.Text = "File Status: " + index + "Open."
        ' VB array bounds are inclusive, so a 10-byte file yields an 11-byte buffer; decoding only
        ' the returned count keeps the spare byte out of the text.
        Dim output(br.Length) As Byte
        Dim count As Integer = br.Read(output, 0, output.Length)
        db_editor.Text = System.Text.Encoding.UTF8.GetString(output, 0, count)
        br.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only updates the label; no file is touched.
        lblFileStatus.Text = "File Status: " + index + "Open+Read."
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Index stays Nothing until a card is chosen, so saving is skipped.
        If index Is Nothing Then Exit Sub
        Dim input As Byte() = System.Text.Encoding.UTF8.GetBytes(db_editor.Text)
        ' Create truncates an existing file, so the editor text replaces its whole content.
        bw = File.Open(index, FileMode.Create, FileAccess.Write)
        bw.Write(input, 0, input.Length)
        lblFileStatus.Text = "File Status: " + index + "Closed+Saved."
        bw.Close()
    End Sub

End Class
