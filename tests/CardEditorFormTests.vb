Imports System.IO
Imports Xunit
Imports Tarot_and_the_Tree_of_Life

' Each test works in a temporary folder of card files that it writes, through the form's own controls.
Public Class CardEditorFormTests
    Implements IDisposable

    Private ReadOnly form As New CardEditorForm()

    Public Sub New()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        ' The card files are written by bare names, so they land in this folder, which is the
        ' working directory for the whole test process.
        Directory.SetCurrentDirectory(folder)
        File.WriteAllText("1", "The Fool: the first path." + vbCrLf + "Air.")
        ' Longer than the text saved later, so a save that only overwrote the start of the file
        ' would leave a tail and fail the check after the first save.
        File.WriteAllText("2", "old text of card two, longer than what is saved")
        ' Forty thousand characters, so the card is checked to load whole and to leave its file at
        ' the same length.
        File.WriteAllText("3", New String("x"c, 40000))
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Sub SelectCard(card As String)
        form.ComboBox1.SelectedItem = card
    End Sub

    <Fact>
    Public Sub SelectShowsTheWholeCardAndLeavesItsFile()
        SelectCard("1")
        Assert.Equal("The Fool: the first path." + vbCrLf + "Air.", form.db_editor.Text)
        ' The label joins the card name and its state with no space between them.
        Assert.Equal("File Status: 1Open.", form.lblFileStatus.Text)
        Assert.Equal(form.db_editor.Text, File.ReadAllText("1"))
        SelectCard("3")
        Assert.Equal(40000, form.db_editor.Text.Length)
        Assert.Equal(40000, New FileInfo("3").Length)
    End Sub

    <Fact>
    Public Sub EditNamesTheCard()
        SelectCard("1")
        form.Button1.PerformClick()
        Assert.Equal("File Status: 1Open+Read.", form.lblFileStatus.Text)
    End Sub

    <Fact>
    Public Sub SaveReplacesTheCardEachTime()
        ' Saving before any card is chosen leaves the label holding only its prefix.
        form.Button2.PerformClick()
        Assert.Equal("File Status: ", form.lblFileStatus.Text)
        SelectCard("2")
        form.db_editor.Text = "Emperor"
        form.Button2.PerformClick()
        Assert.Equal("Emperor", File.ReadAllText("2"))
        Assert.Equal("File Status: 2Closed+Saved.", form.lblFileStatus.Text)
        form.db_editor.Text = "Empress"
        form.Button2.PerformClick()
        Assert.Equal("Empress", File.ReadAllText("2"))
    End Sub
End Class
