' Lets the user open a saved game file, edit the settings held in its fixed-layout header, and
' write the changed header to a copy. On load the form fills lookup dictionaries and binds the
' difficulty and timer drop-downs. Opening a file reads LSAHeader straight from the binary file
' and pushes its fields into the controls. Saving runs the reverse path: it pulls the control
' states back into LSAHeader and then writes it over the start of a copied file. SaveGameFile is
' the shared flag: empty means nothing is loaded, and the side buttons and the save command test
' it.
Imports System.IO
Imports System.IO.File

Public Class MainForm

    Private Sides As Dictionary(Of Integer, String)
    Private Difficulty As Dictionary(Of Integer, String)
    Private GameTyps As Dictionary(Of Integer, String)
    Private Weather As Dictionary(Of Integer, String)
    Private Density As Dictionary(Of Integer, String)
    Private Season As Dictionary(Of Integer, String)
    Private Timer As Dictionary(Of Integer, String)
    ''' <summary>
    ''' Filled by FileGet and written back by FilePut, so the structure's layout decides exactly
    ''' which bytes of the file are read and overwritten.
    ''' </summary>
    Private LSAHeader As DataStructure.LSASaveGameHeader
    Private SaveGameFile As String
    ''' <summary>
    ''' Decodes the header's byte-array text fields as UTF-8 so they can be shown in the text
    ''' controls.
    ''' </summary>
    Dim encText As New System.Text.UTF8Encoding

    ''' <summary>
    ''' Must run before InitializeDropDowns, whose bindings call ToList on these dictionaries.
    ''' </summary>
    Public Sub InitializeCCLists()
        Sides = SetTypes.returnSides
        Difficulty = SetTypes.returnDifficulty
        Timer = SetTypes.returnTimer
        GameTyps = SetTypes.returnGametype
        Weather = SetTypes.returnWeather
        Density = SetTypes.returnDensity
        Season = SetTypes.returnSeason
    End Sub

    ''' <summary>
    ''' Each combo gets its own list from ToList, so the two difficulty combos keep separate
    ''' selections. DisplayMember and ValueMember name the KeyValuePair properties.
    ''' </summary>
    Public Sub InitializeDropDowns()
        cbDifficultyGermans.DataSource = Difficulty.ToList()
        cbDifficultyGermans.DisplayMember = "value"
        cbDifficultyGermans.ValueMember = "key"

        cbDifficultyAllies.DataSource = Difficulty.ToList()
        cbDifficultyAllies.DisplayMember = "value"
        cbDifficultyAllies.ValueMember = "key"

        cbBattleTimer.DataSource = Timer.ToList()
        cbBattleTimer.DisplayMember = "value"
        cbBattleTimer.ValueMember = "key"
    End Sub

    Public Sub SetCheckboxesAndDropdowns()
        ' Difficulties map by list position, not by dictionary key, so a header value of 2 selects
        ' the third entry whatever its key. The timer below is matched by key.
        cbDifficultyAllies.SelectedIndex = LSAHeader.AlliesDifficulty
        cbDifficultyGermans.SelectedIndex = LSAHeader.AxisDifficulty
        cbBattleTimer.SelectedValue = LSAHeader.Timer
        OwnFunctions.FlipSides(LSAHeader.PlayerSide)

        ' Nonzero header integers become checked boxes; ChangeLSAHeader writes them back as 1 or
        ' 0.
        chbASTEGermans.Checked = LSAHeader.AxisAlwaysSeeTheEnemy
        chbASTEAllies.Checked = LSAHeader.AlliesAlwaysSeeTheEnemy
        chbNAOIGermans.Checked = LSAHeader.AxisNeverActOnInitiative
        chbNAOIAllies.Checked = LSAHeader.AlliesNeverActOnInitiative
        chbAHFEIGermans.Checked = LSAHeader.AxisAlwaysHaveFullEnemyInfo
        chbAHFEIAllies.Checked = LSAHeader.AlliesAlwaysHaveFullEnemyInfo
        chbAOOGermans.Checked = LSAHeader.AxisAlwayObeyOrders
        chbAOOAllies.Checked = LSAHeader.AlliesAlwayObeyOrders
        chbWFMGTL.Checked = LSAHeader.WhenForceMoraleGetsTooLow
        chbWTEI.Checked = LSAHeader.WhenTimeExpiresIn
        chbATAVL.Checked = LSAHeader.AfterTakingAllVLs
        chbTMW.Checked = LSAHeader.TwoMinuteWarning

        ' This is set here because assigning Checked raises CheckedChanged only when the value
        ' changes. If the file's value matches the current box, the visibility would otherwise not
        ' be refreshed.
        If chbATAVL.Checked Then
            chbTMW.Visible = True
            lbTMW.Visible = True
        Else
            chbTMW.Visible = False
            lbTMW.Visible = False
        End If

        CampaignName.Text = encText.GetString(LSAHeader.SaveGameType)
        Operation.Text = encText.GetString(LSAHeader.Operation)

        ' Side 0 shows the Allied description; any other value shows the Axis one.
        If LSAHeader.PlayerSide = 0 Then
            rtOperationDescription.Text = encText.GetString(LSAHeader.AlliesOperationDescription)
        Else
            rtOperationDescription.Text = encText.GetString(LSAHeader.AxisOperationDescription)
        End If

        ascDataFile.Text = encText.GetString(LSAHeader.UsedDataFile)

    End Sub

    Public Sub ChangeLSAHeader()
        ' The side is taken from btAllies' appearance: a flat button means 0, anything else means
        ' 1.
        If btAllies.FlatStyle = FlatStyle.Flat Then
            LSAHeader.PlayerSide = 0
        Else
            LSAHeader.PlayerSide = 1
        End If
        LSAHeader.AlliesDifficulty = cbDifficultyAllies.SelectedIndex
        LSAHeader.AxisDifficulty = cbDifficultyGermans.SelectedIndex
        ' SelectedValue is the timer dictionary key of the chosen entry.
        LSAHeader.Timer = cbBattleTimer.SelectedValue

        ' Convert.ToInt32 turns True into 1 and False into 0.
        LSAHeader.AxisAlwaysSeeTheEnemy = Convert.ToInt32(chbASTEGermans.Checked)
        LSAHeader.AlliesAlwaysSeeTheEnemy = Convert.ToInt32(chbASTEAllies.Checked)
        LSAHeader.AxisNeverActOnInitiative = Convert.ToInt32(chbNAOIGermans.Checked)
        LSAHeader.AlliesNeverActOnInitiative = Convert.ToInt32(chbNAOIAllies.Checked)
        LSAHeader.AxisAlwaysHaveFullEnemyInfo = Convert.ToInt32(chbAHFEIGermans.Checked)
        LSAHeader.AlliesAlwaysHaveFullEnemyInfo = Convert.ToInt32(chbAHFEIAllies.Checked)
        LSAHeader.AxisAlwayObeyOrders = Convert.ToInt32(chbAOOGermans.Checked)
        LSAHeader.AlliesAlwayObeyOrders = Convert.ToInt32(chbAOOAllies.Checked)
        LSAHeader.WhenForceMoraleGetsTooLow = Convert.ToInt32(chbWFMGTL.Checked)
        LSAHeader.WhenTimeExpiresIn = Convert.ToInt32(chbWTEI.Checked)
        LSAHeader.AfterTakingAllVLs = Convert.ToInt32(chbATAVL.Checked)
        LSAHeader.TwoMinuteWarning = Convert.ToInt32(chbTMW.Checked)

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OpenFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenFileToolStripMenuItem.Click
        Dim fileNo As Integer

        ofCCFile.Filter = "Close Combat files (*.*)|*.*"

        If ofCCFile.ShowDialog = DialogResult.OK Then

            If OwnFunctions.validFile(ofCCFile.FileName) Then

                ' FreeFile supplies an unused file number for the FileOpen, FileGet and FileClose
                ' calls.
                fileNo = FreeFile()
                FileOpen(fileNo, ofCCFile.FileName, OpenMode.Binary)
                Try
                    ' Reads the whole header structure from the start of the file in one call.
                    FileGet(fileNo, LSAHeader)
                Catch ex As Exception
                    ' A file shorter than the header can't be read.
                    MessageBox.Show("INVALID LSA File")
                    Return
                Finally
                    ' Runs even after the Return in Catch, so the file is closed on both paths.
                    FileClose(fileNo)
                End Try

                ' This is reached only after a complete header read, so SaveGameFile names only
                ' files whose header loaded.
                SaveGameFile = ofCCFile.FileName
                SaveGameFileName.Text = ofCCFile.FileName

                SetCheckboxesAndDropdowns()

            Else
                MessageBox.Show("INVALID LSA File")
            End If

        End If
    End Sub

    Private Sub Header_Paint(sender As Object, e As PaintEventArgs)


    End Sub

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CampaignName.Text = ""
        Operation.Text = ""
        SaveGameFileName.Text = ""
        ascDataFile.Text = ""

        InitializeCCLists()
        InitializeDropDowns()
        ' Empty marks that no file is loaded; the side buttons and the save command test for it.
        SaveGameFile = ""


    End Sub


    Private Sub Command_Click(sender As Object, e As EventArgs) Handles Command.Click

    End Sub

    Private Sub cbBattleTimer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBattleTimer.SelectedIndexChanged

    End Sub

    Private Sub btAllies_Click(sender As Object, e As EventArgs) Handles btAllies.Click

        ' Before a file is loaded the header holds no description.
        If SaveGameFile <> "" Then
            rtOperationDescription.Text = encText.GetString(LSAHeader.AlliesOperationDescription)
        End If
        OwnFunctions.FlipSides(0)

    End Sub

    Private Sub btGerman_Click(sender As Object, e As EventArgs) Handles btGerman.Click

        ' Before a file is loaded the header holds no description.
        If SaveGameFile <> "" Then
            rtOperationDescription.Text = encText.GetString(LSAHeader.AxisOperationDescription)
        End If
        OwnFunctions.FlipSides(1)

    End Sub

    ''' <summary>
    ''' Shows chbTMW and its label only while chbATAVL is checked. Even when hidden, chbTMW's state
    ''' is still written on save.
    ''' </summary>
    Private Sub chbATAVL_CheckedChanged(sender As Object, e As EventArgs) Handles chbATAVL.CheckedChanged
        If chbATAVL.Checked Then
            chbTMW.Visible = True
            lbTMW.Visible = True
        Else
            chbTMW.Visible = False
            lbTMW.Visible = False
        End If
    End Sub

    Private Sub SaveFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveFileToolStripMenuItem.Click
        Dim fileNo As Integer

        If SaveGameFile <> "" Then
            Dim OldFileName As String

            OldFileName = SaveGameFile
            ' The header goes into a copy, so the opened file stays unchanged. Because
            ' SaveGameFile now names the copy, a second save copies that copy again: game.lsa
            ' gives game.lsa.save, then game.lsa.save.save.
            SaveGameFile = SaveGameFile & ".save"
            FileCopy(OldFileName, SaveGameFile)
            ChangeLSAHeader()

            fileNo = FreeFile()
            ' Binary mode writes from the first byte without truncating the file. FilePut
            ' therefore replaces only the header bytes, and the rest of the copied game stays as
            ' it was.
            FileOpen(fileNo, SaveGameFile, OpenMode.Binary)
            FilePut(fileNo, LSAHeader)
            FileClose(fileNo)

        Else
            MessageBox.Show("You have not loaded any LSA saved game. So nothing to save at the moment.")


        End If
    End Sub

End Class
