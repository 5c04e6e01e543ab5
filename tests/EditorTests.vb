Imports System.Reflection
Imports WindowsApplication1
Imports Xunit

Public Class EditorTests
    Implements IDisposable

    ' Name, class, STR MAG SKI VIT WIL SPD Move HP, their growths, Rage Spirit Focus, ability string.
    Private Shared ReadOnly Aria() As String = {"Aria", "Mage", "1", "2", "3", "4", "5", "6", "7", "8",
        "11", "12", "13", "14", "15", "16", "17", "18", "21", "22", "23", "FIRE ICE"}

    ''' <summary>
    ''' Each test class instance gets a new random folder under the temp path, and xUnit makes a new
    ''' instance for every test, so no two tests share campaign files.
    ''' </summary>
    Private ReadOnly campaign As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Click appends to this queue and answerer_Tick takes captions from the front, so answers
    ''' queued for one step stay waiting for the dialogs of the next.
    ''' </summary>
    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly shown As New List(Of String)
    ''' <summary>
    ''' The timer ticks on the UI thread every 50 ms, and a modal dialog's message loop keeps it
    ''' ticking, which lets the test answer dialogs that would otherwise block the step that opened
    ''' them.
    ''' </summary>
    Private WithEvents answerer As New Timer With {.Interval = 50}

    ' The campaign folder is also the working folder, where path.dat names it.
    Public Sub New()
        Directory.CreateDirectory(campaign)
        Directory.SetCurrentDirectory(campaign)
        File.WriteAllText("path.dat", campaign & vbCrLf & "ignored" & vbCrLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        ' The process leaves the folder before deleting it, because Windows will not delete a
        ' process's current directory.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(campaign, True)
    End Sub

    Private Sub Write(name As String, ParamArray lines() As String)
        ' Every line ends with CRLF, including the last, matching the trailing separator that the
        ' Save test expects.
        File.WriteAllText(name, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    ' Queues the buttons to click, in turn, on the modal dialogs that the next steps open.
    Private Sub Click(ParamArray buttons() As String)
        For Each b In buttons
            answers.Enqueue(b)
        Next
        answerer.Start()
    End Sub

    ' Shows the Editor as the program does, so that its Load runs and opens the folder dialog.
    Private Function Open(ParamArray buttons() As String) As Editor
        Click(buttons)
        Dim ed As New Editor
        ed.Show()
        Return ed
    End Function

    ' Notes each modal dialog's message (its title where it has none) and clicks the next queued
    ' button; a dialog that nothing was queued for is closed.
    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        ' The Return below means each tick handles at most one modal form, so a dialog opened from
        ' another waits for a later tick.
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then
                ' GetField returns Nothing when the dialog's type declares no non-public field of
                ' this name, and then the window title is recorded instead.
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                shown.Add(If(text?.GetValue(f), f.Text))
                ' Only the caption at the front of the queue is matched; with an empty queue or no
                ' button bearing that caption the dialog is closed and the queue is left as it
                ' was.
                Dim button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) answers.Count > 0 AndAlso b.Text = answers.Peek())
                If button Is Nothing Then
                    f.Close()
                Else
                    answers.Dequeue()
                    button.PerformClick()
                End If
                Return
            End If
        Next
    End Sub

    <Fact>
    Public Sub StartListsOnlyTheUnbrokenRunFromCharacter0()
        ' The files are numbered 0, 1 and 3, so the gap at 2 should end the list before
        ' character3.
        Write("character0.dat", Aria)
        Write("character1.dat", Aria)
        Write("character3.dat", Aria)

        Dim ed = Open("OK")

        Assert.Equal(campaign, ed.BrowseFolder.SelectedPath)
        Assert.Equal({"character0.dat", "character1.dat"}, ed.FileSelector.Items.Cast(Of String)())
        Assert.False(ed.SaveButton.Enabled)
        ed.Close()
    End Sub

    <Fact>
    Public Sub StartClosesOnAFolderWithoutCharacter0OrOnCancel()
        Write("character1.dat", Aria)
        ' The first OK answers the folder dialog and the second acknowledges the failure message.
        Dim ed = Open("OK", "OK")
        Assert.Equal("Failed to load campaign!", shown.Last())
        Assert.True(ed.IsDisposed)

        Write("character0.dat", Aria)
        shown.Clear()
        ed = Open("Cancel")
        ' After Cancel only the folder dialog was recorded, so no error message followed it.
        Assert.Equal(1, shown.Count)
        Assert.True(ed.IsDisposed)
    End Sub

    <Fact>
    Public Sub SelectingACharacterFillsTheFormAndPortrait()
        ' character0 has only two lines but is never selected here.
        Write("character0.dat", "Bob", "Knight")
        Write("character1.dat", Aria)
        Dim ed = Open("OK")

        ed.FileSelector.SelectedIndex = 1

        Assert.Equal({"Aria", "Mage"}, {ed.CharName.Text, ed.CharClass.Text})
        ' Skip(2).Take(19) takes entries 2 to 20, the nineteen numbers, in the same order as the
        ' controls.
        Assert.Equal(Aria.Skip(2).Take(19).Select(AddressOf Decimal.Parse), {
            ed.StartingSTR.Value, ed.StartingMAG.Value, ed.StartingSKI.Value, ed.StartingVIT.Value,
            ed.StartingWIL.Value, ed.StartingSPD.Value, ed.StartingMove.Value, ed.StartingHP.Value,
            ed.GrowthSTR.Value, ed.GrowthMAG.Value, ed.GrowthSKI.Value, ed.GrowthVIT.Value,
            ed.GrowthWIL.Value, ed.GrowthSPD.Value, ed.GrowthMove.Value, ed.GrowthHP.Value,
            ed.ManaRage.Value, ed.ManaSpirit.Value, ed.ManaFocus.Value})
        Assert.Equal("FIRE ICE", ed.AbilityString.Text)
        ' The portrait path joins the campaign folder, "charport" and the selected index.
        Assert.Equal(campaign & "\charport1.png", ed.Portrait.ImageLocation)
        Assert.True(ed.Portrait.Visible)
        Assert.True(ed.SaveButton.Enabled)
        ' The one recorded dialog is the folder dialog, so a valid file raises no message.
        Assert.Equal(1, shown.Count)
        ed.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditedFieldsBackInOrder()
        Write("character0.dat", Aria)
        Dim ed = Open("OK")
        ed.FileSelector.SelectedIndex = 0

        ed.CharName.Text = "Aria II"
        ed.StartingHP.Value = 30
        ed.GrowthSTR.Value = 40
        ed.ManaFocus.Value = 50
        ed.AbilityString.Text = "WIND"
        Click("OK")
        ed.SaveButton.PerformClick()

        Assert.Equal("Data saved successfully.", shown.Last())
        ' StartingHP, GrowthSTR and ManaFocus are numbers 8, 9 and 19, so 8 becomes 30, 11 becomes
        ' 40 and 23 becomes 50; the final bar becomes the trailing CRLF.
        Assert.Equal("Aria II|Mage|1|2|3|4|5|6|7|30|40|12|13|14|15|16|17|18|21|22|50|WIND|".Replace("|", vbCrLf),
                     File.ReadAllText("character0.dat"))
        ed.Close()
    End Sub

    <Fact>
    Public Sub ABrokenFileIsReformattedOnYesAndLeftOnNo()
        Write("character0.dat", "Short", "File")
        Dim broken = Aria.ToArray()
        ' Entry 5 is the fourth number, VIT, and text there makes character1 invalid while it
        ' keeps all 22 lines.
        broken(5) = "many"
        Write("character1.dat", broken)
        Dim before = File.ReadAllText("character1.dat")
        Dim ed = Open("OK")

        ' The answers acknowledge the failure, accept the reformat and acknowledge the save.
        Click("OK", "Yes", "OK")
        ed.FileSelector.SelectedIndex = 0
        Assert.Equal({"Failed to process file!", "Would you like to reformat the file to valid default values?",
                      "Data saved successfully."}, shown.Skip(1))
        ' The defaults are an empty name, an empty class, nineteen zeros and an empty ability
        ' line.
        Assert.Equal(vbCrLf & vbCrLf & String.Concat(Enumerable.Repeat("0" & vbCrLf, 19)) & vbCrLf,
                     File.ReadAllText("character0.dat"))
        Assert.True(ed.SaveButton.Enabled)

        Click("OK", "No")
        ed.FileSelector.SelectedIndex = 1
        ' Six entries: the folder dialog, three from the first file, then the failure and the
        ' reformat question for this one.
        Assert.Equal(6, shown.Count)
        Assert.Equal(before, File.ReadAllText("character1.dat"))
        Assert.False(ed.SaveButton.Enabled)
        ed.Close()
    End Sub
End Class
