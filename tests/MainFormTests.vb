<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: the My.Forms default instance of MainForm, its menu items,
''' buttons and boxes, with the open dialog and the message boxes answered by the test.
''' </summary>
Public Class MainFormTests

    ' Where DataStructure.LSASaveGameHeader puts its text fields, and its whole length.
    Private Const CampaignAt As Integer = 1656
    Private Const OperationAt As Integer = 1916
    Private Const AlliesDescriptionAt As Integer = 1981
    Private Const AxisDescriptionAt As Integer = 6077
    Private Const DataFileAt As Integer = 11614
    Private Const HeaderLength As Integer = 11902

    ''' <summary>
    ''' Writes game.lsa in a new folder: the played side, Allies difficulty Line (2), Axis Green
    ''' (3), the flag value for Allies always see the enemy, Axis full enemy info, Allies obey
    ''' orders, Axis never act on initiative, time expires and force morale, the two-minute
    ''' warning set with victory locations clear, a 30 minute timer, the texts, and bytes past
    ''' the header.
    ''' </summary>
    Private Shared Function NewSave(side As Byte, flag As Byte) As String
        Dim bytes(HeaderLength + 99) As Byte
        For i = HeaderLength To bytes.Length - 1
            bytes(i) = CByte(i Mod 251)
        Next
        bytes(0) = side
        bytes(12) = 2
        bytes(16) = 3
        For Each offset In {20, 23, 24, 29, 31, 33, 34}
            bytes(offset) = flag
        Next
        BitConverter.GetBytes(18000).CopyTo(bytes, 36)
        For Each field In {(CampaignAt, "Test Campaign"), (OperationAt, "Operation Test"), (AlliesDescriptionAt, "Allies brief"), (AxisDescriptionAt, "Axis brief"), (DataFileAt, "data.dat")}
            Text.Encoding.UTF8.GetBytes(field.Item2).CopyTo(bytes, field.Item1)
        Next
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Dim file = Path.Combine(folder, "game.lsa")
        IO.File.WriteAllBytes(file, bytes)
        Return file
    End Function

    ''' <summary>
    ''' Runs the action while a timer clicks the AcceptButton of each modal form it opens;
    ''' returns the last one's type name, or Nothing when none opened.
    ''' </summary>
    Private Shared Function Answered(action As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms
                        If dialog.Modal AndAlso dialog.AcceptButton IsNot Nothing Then
                            shown = dialog.GetType().Name
                            dialog.AcceptButton.PerformClick()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' Shows the default MainForm, opens the file when one is given, runs the test, then
    ''' disposes the form so that the next test gets a new one.
    ''' </summary>
    Private Shared Sub WithForm(file As String, test As Action(Of MainForm))
        Dim form = SaveGameEditor.My.MyProject.Forms.MainForm
        form.Show()
        Try
            If file IsNot Nothing Then
                form.ofCCFile.FileName = file
                Assert.NotNull(Answered(AddressOf form.OpenFileToolStripMenuItem.PerformClick))
            End If
            test(form)
        Finally
            form.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StartShowsMainFormWithItsLists()
        Dim germans As String() = Nothing, allies As String() = Nothing, timers As String() = Nothing, isDefault As Boolean
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    timer.Stop()
                    Dim main = CType(SaveGameEditor.My.MyProject.Application.ApplicationContext.MainForm, MainForm)
                    isDefault = main Is SaveGameEditor.My.MyProject.Forms.MainForm
                    Dim texts = Function(box As ComboBox) box.Items.Cast(Of Object).Select(AddressOf box.GetItemText).ToArray()
                    germans = texts(main.cbDifficultyGermans)
                    allies = texts(main.cbDifficultyAllies)
                    timers = texts(main.cbBattleTimer)
                    main.Close()
                End Sub
            timer.Start()
            GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.True(isDefault)
        Assert.Equal({"Elite", "Veteran", "Line", "Green", "Recruit"}, germans)
        Assert.Equal(germans, allies)
        Assert.Equal({"10 Seconds", "15 Minutes", "20 Minutes", "30 Minutes", "45 Minutes", "60 Minutes"}, timers)
    End Sub

    <Fact>
    Public Sub OpenFileFillsTheForm()
        Dim file = NewSave(1, 1)
        WithForm(file,
            Sub(form)
                Assert.Equal("Line", form.cbDifficultyAllies.Text)
                Assert.Equal("Green", form.cbDifficultyGermans.Text)
                Assert.Equal("30 Minutes", form.cbBattleTimer.Text)
                Assert.Equal({True, False, False, True, True, False, True, False},
                             {form.chbASTEAllies.Checked, form.chbASTEGermans.Checked, form.chbAHFEIAllies.Checked, form.chbAHFEIGermans.Checked,
                              form.chbAOOAllies.Checked, form.chbAOOGermans.Checked, form.chbNAOIGermans.Checked, form.chbNAOIAllies.Checked})
                Assert.True(form.chbWFMGTL.Checked And form.chbWTEI.Checked And form.chbTMW.Checked)
                Assert.False(form.chbATAVL.Checked Or form.chbTMW.Visible Or form.lbTMW.Visible)
                Assert.StartsWith("Test Campaign", form.CampaignName.Text)
                Assert.StartsWith("Operation Test", form.Operation.Text)
                Assert.StartsWith("Axis brief", form.rtOperationDescription.Text)
                Assert.StartsWith("data.dat", form.ascDataFile.Text)
                Assert.Equal(file, form.SaveGameFileName.Text)
                Assert.False(form.btGerman.Enabled)
                Assert.True(form.btAllies.Enabled)
                Assert.NotNull(form.AlliesAxisPictureBox.Image)
                ' A file shorter than the header shows a message, is closed and leaves the form as it was.
                form.ofCCFile.FileName = Path.Combine(Path.GetDirectoryName(file), "short.lsa")
                IO.File.WriteAllBytes(form.ofCCFile.FileName, New Byte(99) {})
                Assert.Equal("MessageBoxForm", Answered(AddressOf form.OpenFileToolStripMenuItem.PerformClick))
                IO.File.Open(form.ofCCFile.FileName, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
                Assert.Equal(file, form.SaveGameFileName.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SideButtonsSwapDescriptionButtonsAndPicture()
        WithForm(Nothing,
            Sub(form)
                form.btAllies.PerformClick()
                Assert.Equal({"", False}, {form.rtOperationDescription.Text, form.btAllies.Enabled})
            End Sub)
        WithForm(NewSave(1, 1),
            Sub(form)
                Dim axisPicture = form.AlliesAxisPictureBox.Image
                form.btAllies.PerformClick()
                Assert.StartsWith("Allies brief", form.rtOperationDescription.Text)
                Assert.Equal({False, True}, {form.btAllies.Enabled, form.btGerman.Enabled})
                Assert.Equal({FlatStyle.Flat, FlatStyle.Standard}, {form.btAllies.FlatStyle, form.btGerman.FlatStyle})
                Assert.NotSame(axisPicture, form.AlliesAxisPictureBox.Image)
                form.btGerman.PerformClick()
                Assert.StartsWith("Axis brief", form.rtOperationDescription.Text)
                Assert.Equal({True, False}, {form.btAllies.Enabled, form.btGerman.Enabled})
                Assert.Equal({FlatStyle.Standard, FlatStyle.Flat}, {form.btAllies.FlatStyle, form.btGerman.FlatStyle})
            End Sub)
    End Sub

    <Fact>
    Public Sub VictoryLocationsBoxShowsAndHidesTheTwoMinuteWarning()
        WithForm(Nothing,
            Sub(form)
                For Each checked In {True, False, True}
                    form.chbATAVL.Checked = checked
                    Assert.Equal({checked, checked}, {form.chbTMW.Visible, form.lbTMW.Visible})
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveFileWritesTheEditedHeaderOverACopy()
        Dim file = NewSave(1, 1)
        Dim original = IO.File.ReadAllBytes(file)
        WithForm(file,
            Sub(form)
                form.btAllies.PerformClick()
                form.cbDifficultyGermans.SelectedIndex = 4
                form.cbBattleTimer.SelectedValue = 36000
                form.chbASTEGermans.Checked = True
                form.chbAOOAllies.Checked = False
                form.chbATAVL.Checked = True
                form.SaveFileToolStripMenuItem.PerformClick()
                form.SaveFileToolStripMenuItem.PerformClick()
            End Sub)
        Dim expected = CType(original.Clone(), Byte())
        expected(0) = 0
        expected(16) = 4
        BitConverter.GetBytes(36000).CopyTo(expected, 36)
        expected(21) = 1
        expected(24) = 0
        expected(32) = 1
        Assert.Equal(expected, IO.File.ReadAllBytes(file & ".save"))
        Assert.Equal(expected, IO.File.ReadAllBytes(file & ".save.save"))
        Assert.Equal(original, IO.File.ReadAllBytes(file))
    End Sub

    <Fact>
    Public Sub SaveFileWithNothingLoadedOnlyShowsAMessage()
        Dim folder = Directory.GetCurrentDirectory()
        Dim before = Directory.GetFiles(folder)
        WithForm(Nothing,
            Sub(form)
                Assert.Equal("MessageBoxForm", Answered(AddressOf form.SaveFileToolStripMenuItem.PerformClick))
            End Sub)
        Assert.Equal(before, Directory.GetFiles(folder))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        WithForm(Nothing,
            Sub(form)
                form.ExitToolStripMenuItem.PerformClick()
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub

    ''' <summary>
    ''' A flag byte other than 0 and 1 shows checked and is saved as 1; a PlayerSide other than
    ''' 0 shows the Axis side and is saved as 1.
    ''' </summary>
    <Fact>
    Public Sub OddSideAndFlagBytesReadAsAxisAndChecked()
        Dim file = NewSave(7, 2)
        WithForm(file,
            Sub(form)
                Assert.StartsWith("Axis brief", form.rtOperationDescription.Text)
                Assert.False(form.btGerman.Enabled)
                Assert.True(form.chbASTEAllies.Checked)
                form.SaveFileToolStripMenuItem.PerformClick()
            End Sub)
        Dim saved = IO.File.ReadAllBytes(file & ".save")
        Assert.Equal({1, 1}, {CInt(saved(0)), CInt(saved(20))})
    End Sub

End Class
