' A Windows Forms editor for numbered character files in a campaign folder. On load it reads a
' remembered folder from a path file and asks the user to pick a folder. It then lists the
' character files found in that folder. Choosing an entry reads that file line by line into the
' form's text and numeric controls in a fixed 22-line order, and shows a matching portrait. Saving
' writes the controls back in the same order, so the read order and the write order must stay in
' step. The campaign field, set once at load, is shared by the read and write paths.
Imports System.IO

Public Class Editor

    ''' <summary>
    ''' Relative name, so it is looked up against the process's current directory.
    ''' </summary>
    Private pathFile As String = "path.dat"
    Private defaultPath As String = ""
    ''' <summary>
    ''' Folder chosen at load; every character and portrait path is built from it.
    ''' </summary>
    Private campaign As String


    ''' <summary>
    ''' Both toggles and clears every field, so even enableForm(True) wipes the values; callers fill
    ''' the controls only after calling it.
    ''' </summary>
    Private Sub enableForm(ByVal inVal As Boolean)
        CharName.Enabled = inVal
        CharName.Text = ""

        CharClass.Enabled = inVal
        CharClass.Text = ""

        AbilityString.Enabled = inVal
        AbilityString.Text = ""

        StartingMAG.Enabled = inVal
        StartingMAG.Value = 0
        StartingSKI.Enabled = inVal
        StartingSKI.Value = 0
        StartingSPD.Enabled = inVal
        StartingSPD.Value = 0
        StartingSTR.Enabled = inVal
        StartingSTR.Value = 0
        StartingVIT.Enabled = inVal
        StartingVIT.Value = 0
        StartingWIL.Enabled = inVal
        StartingWIL.Value = 0
        StartingHP.Enabled = inVal
        StartingHP.Value = 0
        StartingMove.Enabled = inVal
        StartingMove.Value = 0


        GrowthMAG.Enabled = inVal
        GrowthMAG.Value = 0
        GrowthSKI.Enabled = inVal
        GrowthSKI.Value = 0
        GrowthSPD.Enabled = inVal
        GrowthSPD.Value = 0
        GrowthSTR.Enabled = inVal
        GrowthSTR.Value = 0
        GrowthVIT.Enabled = inVal
        GrowthVIT.Value = 0
        GrowthWIL.Enabled = inVal
        GrowthWIL.Value = 0
        GrowthHP.Enabled = inVal
        GrowthHP.Value = 0
        GrowthMove.Enabled = inVal
        GrowthMove.Value = 0

        ManaFocus.Enabled = inVal
        ManaFocus.Value = 0
        ManaRage.Enabled = inVal
        ManaRage.Value = 0
        ManaSpirit.Enabled = inVal
        ManaSpirit.Value = 0

        SaveButton.Enabled = inVal

        Portrait.ImageLocation = ""
        Portrait.Visible = False
    End Sub

    Private Sub Editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''read path file
        Try
            ' Only the first line is used; if the file is missing or unreadable, the catch leaves
            ' defaultPath empty and the dialog opens without a preset.
            Dim pathReader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(pathFile)
            defaultPath = pathReader.ReadLine()
            pathReader.Close()
        Catch ex As Exception
            'do nothing, use default path
            defaultPath = ""
        End Try

        enableForm(False)
        Try
            BrowseFolder.SelectedPath = defaultPath
        Catch ex As Exception
            BrowseFolder.SelectedPath = ""
        End Try

        ' Cancel closes the form, and Return stops the rest of the setup from running against an
        ' unset campaign.
        Dim result As Windows.Forms.DialogResult = BrowseFolder.ShowDialog

        If (result = Windows.Forms.DialogResult.Cancel) Then
            Me.Close()
            Return
        End If


        campaign = BrowseFolder.SelectedPath
        Dim campaignInfo As DirectoryInfo = New DirectoryInfo(campaign)
        Dim campaignFiles() As FileInfo = campaignInfo.GetFiles()
        Dim simpleNames As List(Of String) = New List(Of String)

        For Each myFile As FileInfo In campaignFiles
            simpleNames.Add(myFile.Name)
        Next myFile


        Dim names As New List(Of String)
        Dim baseName As String
        Dim index As Integer = 0

        ' Probes character0.dat, character1.dat, and so on, stopping at the first gap, so with
        ' files 0, 1 and 3 only the first two are listed; index ends equal to the number found.
        Do
            baseName = "character" + index.ToString + ".dat"
            If simpleNames.Contains(baseName) Then
                names.Add(baseName)
            Else
                Exit Do
            End If
            index += 1
        Loop
        ' Zero means character0.dat is absent, which is treated as an invalid campaign.
        If index <= 0 Then
            MsgBox("Failed to load campaign!", MsgBoxStyle.Exclamation)
            Me.Close()
            Return
        End If

        ' List order equals the numeric suffix, so SelectedIndex matches the file number, which
        ' the portrait name depends on.
        For Each name As String In names
            FileSelector.Items.Add(name)
        Next name


    End Sub

    Private Sub FileSelector_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSelector.SelectedIndexChanged
        Dim lines As New List(Of String)
        Dim fullName As String
        Dim reader As StreamReader

        'read file
        Try
            fullName = campaign + "\" + FileSelector.SelectedItem.ToString()
            reader = My.Computer.FileSystem.OpenTextFileReader(fullName)
            ' Do...Loop Until reads one line before testing EndOfStream, so an empty file still
            ' adds one Nothing entry.
            Do
                lines.Add(reader.ReadLine())
            Loop Until reader.EndOfStream
            reader.Close()
        Catch ex As Exception
            ' Execution still continues into the display block; with fewer than 22 lines the
            ' indexing there throws, which leads to the reformat prompt.
            enableForm(False)
            MsgBox("Failed to load file!", MsgBoxStyle.Exclamation)
        End Try

        'display file
        Try
            ' Line layout: name, class, eight starting stats, eight growths, three mana values,
            ' then abilities; save must match this order.
            enableForm(True)
            CharName.Text = lines(0)
            CharClass.Text = lines(1)

            ' A non-numeric line makes CInt throw, and any exception here falls to the catch
            ' below.
            StartingSTR.Value = CInt(lines(2))
            StartingMAG.Value = CInt(lines(3))
            StartingSKI.Value = CInt(lines(4))
            StartingVIT.Value = CInt(lines(5))
            StartingWIL.Value = CInt(lines(6))
            StartingSPD.Value = CInt(lines(7))
            StartingMove.Value = CInt(lines(8))
            StartingHP.Value = CInt(lines(9))

            GrowthSTR.Value = CInt(lines(10))
            GrowthMAG.Value = CInt(lines(11))
            GrowthSKI.Value = CInt(lines(12))
            GrowthVIT.Value = CInt(lines(13))
            GrowthWIL.Value = CInt(lines(14))
            GrowthSPD.Value = CInt(lines(15))
            GrowthMove.Value = CInt(lines(16))
            GrowthHP.Value = CInt(lines(17))

            ManaRage.Value = CInt(lines(18))
            ManaSpirit.Value = CInt(lines(19))
            ManaFocus.Value = CInt(lines(20))

            AbilityString.Text = lines(21)

        Catch ex As Exception
            enableForm(False)
            MsgBox("Failed to process file!", MsgBoxStyle.Exclamation)
            ' Yes saves whatever the cleared controls hold (empty text and zeros), rewriting the
            ' file into a loadable 22-line form, then re-enables editing.
            Dim ans As MsgBoxResult = MsgBox("Would you like to reformat the file to valid default values?", MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.Yes Then
                save()
                enableForm(True)
            End If
        End Try


        'load portrait
        Try
            ' E.g. selecting index 2 (character2.dat) shows charport2.png from the same folder.
            Portrait.ImageLocation = campaign + "\charport" + FileSelector.SelectedIndex.ToString() + ".png"
            Portrait.SizeMode = PictureBoxSizeMode.StretchImage
            Portrait.Visible = True
        Catch ex As Exception

        End Try

    End Sub



    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        save()
    End Sub

    ''' <summary>
    ''' Builds one CRLF-terminated line per field in the load order; with no selection, SelectedItem
    ''' is Nothing and the resulting exception is reported as a save failure.
    ''' </summary>
    Private Sub save()
        Dim fullName, output As String
        Try
            fullName = campaign + "\" + FileSelector.SelectedItem.ToString()
            output = ""

            output = output + CharName.Text + vbCrLf
            output = output + CharClass.Text + vbCrLf

            output = output + StartingSTR.Value.ToString() + vbCrLf
            output = output + StartingMAG.Value.ToString() + vbCrLf
            output = output + StartingSKI.Value.ToString() + vbCrLf
            output = output + StartingVIT.Value.ToString() + vbCrLf
            output = output + StartingWIL.Value.ToString() + vbCrLf
            output = output + StartingSPD.Value.ToString() + vbCrLf
            output = output + StartingMove.Value.ToString() + vbCrLf
            output = output + StartingHP.Value.ToString() + vbCrLf

            output = output + GrowthSTR.Value.ToString() + vbCrLf
            output = output + GrowthMAG.Value.ToString() + vbCrLf
            output = output + GrowthSKI.Value.ToString() + vbCrLf
            output = output + GrowthVIT.Value.ToString() + vbCrLf
            output = output + GrowthWIL.Value.ToString() + vbCrLf
            output = output + GrowthSPD.Value.ToString() + vbCrLf
            output = output + GrowthMove.Value.ToString() + vbCrLf
            output = output + GrowthHP.Value.ToString() + vbCrLf

            output = output + ManaRage.Value.ToString() + vbCrLf
            output = output + ManaSpirit.Value.ToString() + vbCrLf
            output = output + ManaFocus.Value.ToString() + vbCrLf

            output = output + AbilityString.Text + vbCrLf

            ' False overwrites the file rather than appending.
            My.Computer.FileSystem.WriteAllText(fullName, output, False)
            MsgBox("Data saved successfully.", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox("Failed to save data!", MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
