''' <summary>
''' One test for each task of the program, each started from the main window and run through the
''' forms' default instances as the program joins them. CustomIcons.ini beside the program is the
''' shipped list.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' The same path frmMain_Load reads, so each test works on the program's real list; if the file
    ''' is missing, ReadAllLines throws while this instance is built, before any test runs.
    ''' </summary>
    Private ReadOnly ini As String = Application.StartupPath & "\CustomIcons.ini"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this snapshot is taken before every test and
    ''' written back by Dispose afterwards.
    ''' </summary>
    Private ReadOnly shipped As String() = IO.File.ReadAllLines(ini)

    ' Puts the shipped list back and disposes the forms, so that the next test starts anew.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' This restores the file after one test deletes it and others append entries to it.
        IO.File.WriteAllLines(ini, shipped)
        ' Setting a default instance to Nothing disposes that form, and the next access creates a
        ' new one, so frmMain_Load runs again and reads the list afresh.
        With MyProject.Forms
            .frmMain = Nothing
            .frmMsgBox = Nothing
            .frmPreFormat = Nothing
            .frmFormat = Nothing
            .frmCreateBSOD = Nothing
            .frmBSOD = Nothing
            .frmManageCustom = Nothing
        End With
    End Sub

    ' A 5 x 5 image, told apart from the 48 x 48 built-in placeholders by its size.
    Private Function WritePng() As String
        ' Every call writes the same fixed file name in the temp folder, so a later call
        ' overwrites the earlier image.
        Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "custom-icon.png")
        Using image As New Bitmap(5, 5)
            image.Save(png, Imaging.ImageFormat.Png)
        End Using
        Return png
    End Function

    ' ImageLocation reads the file in the background and shows InitialImage until it is read.
    Private Function LoadedImage(box As PictureBox) As Image
        ' At most 200 polls of 10 ms each, about two seconds. DoEvents lets the background load
        ' finish on this thread. If it never finishes, InitialImage is returned and the caller's
        ' size check fails.
        For attempt = 1 To 200
            If box.Image IsNot box.InitialImage Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Return box.Image
    End Function

    <Fact>
    Sub MainWindowFillsIconListOrReportsMissingFile()
        ' Three entries, so only positions 0 to 2 exist, and all of them fall in the built-in
        ' range.
        IO.File.WriteAllLines(ini, {"Blank", "Hard Drive", "Webcam"})
        MyProject.Forms.frmMain.Show()
        Assert.Equal({"Blank", "Hard Drive", "Webcam"}, MyProject.Forms.frmMain.cboCustomIcon.Items.Cast(Of String)())
        Assert.Equal(0, MyProject.Forms.frmMain.cboCustomIcon.SelectedIndex)
        ' The status text stays empty when the file exists.
        Assert.Equal("", MyProject.Forms.frmMain.statusStripError.Text)

        ' Dropping the instance makes the next Show create a new form, whose Load then meets the
        ' deleted file.
        MyProject.Forms.frmMain = Nothing
        IO.File.Delete(ini)
        MyProject.Forms.frmMain.Show()
        Assert.Empty(MyProject.Forms.frmMain.cboCustomIcon.Items)
        Assert.Equal(ini & " - file not found.", MyProject.Forms.frmMain.statusStripError.Text)
    End Sub

    <Fact>
    Sub MessageBoxShowsFieldsAndIconThenResets()
        Dim png = WritePng()
        ' Appending after the shipped list puts the image at index 29, the first position past the
        ' built-in range.
        IO.File.WriteAllLines(ini, shipped.Concat({png}))
        With MyProject.Forms
            .frmMain.Show()
            .frmMain.txtTitle.Text = "Title"
            .frmMain.txtMessage.Text = "First line" & vbCrLf & "Second line"
            .frmMain.txtButtonLeft.Text = "Yes"
            .frmMain.txtButtonCentre.Text = "No"
            .frmMain.txtButtonRight.Text = "Cancel"
            ' The last built-in position takes its placeholder from iconList.
            .frmMain.cboCustomIcon.SelectedIndex = 28
            ' Index 28 takes the branch for 0 to 28, so picIcon.Image comes from
            ' iconList.Images(28). That is why the size is expected to be 48 x 48.
            .frmMain.btnCreateMsgBox.PerformClick()
            Assert.True(.frmMsgBox.Visible)
            Assert.False(.frmMain.Visible)
            Assert.Equal("Title", .frmMsgBox.Text)
            Assert.Equal("First line" & vbCrLf & "Second line", .frmMsgBox.lblMessage.Text)
            Assert.Equal({"Yes", "No", "Cancel"}, {.frmMsgBox.btnCustomLeft.Text, .frmMsgBox.btnCustomCentre.Text, .frmMsgBox.btnCustomRight.Text})
            Assert.Equal(New Size(48, 48), .frmMsgBox.picIcon.Image.Size)

            ' The test expects a button on frmMsgBox to hide it, show frmMain again and clear the
            ' message, the captions and the image.
            .frmMsgBox.btnCustomRight.PerformClick()
            Assert.False(.frmMsgBox.Visible)
            Assert.True(.frmMain.Visible)
            Assert.Equal("", .frmMsgBox.lblMessage.Text)
            Assert.Equal("", .frmMsgBox.btnCustomLeft.Text)
            Assert.Null(.frmMsgBox.picIcon.Image)

            ' The entry after the built-in ones is the image file, and shows again when created twice.
            .frmMain.cboCustomIcon.SelectedIndex = 29
            ' Index 29 is over 28, so ImageLocation is set to the combo's text, which is the path
            ' of the PNG file.
            .frmMain.btnCreateMsgBox.PerformClick()
            Assert.Equal(New Size(5, 5), LoadedImage(.frmMsgBox.picIcon).Size)
            ' After the reset, a second create must load the file again rather than keep an empty
            ' box.
            .frmMsgBox.btnCustomLeft.PerformClick()
            .frmMain.btnCreateMsgBox.PerformClick()
            Assert.Equal(New Size(5, 5), LoadedImage(.frmMsgBox.picIcon).Size)
        End With
    End Sub

    <Fact>
    Sub FormatDialogShowsChosenValuesAndCancelGoesBack()
        With MyProject.Forms
            .frmMain.Show()
            .frmMain.btnCreateFormat.PerformClick()
            Assert.True(.frmPreFormat.Visible)
            Assert.False(.frmMain.Visible)
            Assert.NotEmpty(.frmPreFormat.cboDrive.Items)
            ' Each drive is expected to come with its own capacity entry.
            Assert.Equal(.frmPreFormat.cboDrive.Items.Count, .frmPreFormat.cboCapacity.Items.Count)

            .frmPreFormat.cboFileSystem.SelectedItem = "FAT32"
            .frmPreFormat.cboAllocation.SelectedItem = "4096 bytes"
            .frmPreFormat.txtVolumeLabel.Text = "Backup"
            ' The text "42" is expected to reach frmFormat as a progress bar value of 42.
            .frmPreFormat.txtProgressMade.Text = "42"
            .frmPreFormat.btnCreateFormat.PerformClick()
            Assert.True(.frmFormat.Visible)
            Assert.False(.frmPreFormat.Visible)
            Assert.Equal("Formatting " & .frmPreFormat.cboDrive.Text, .frmFormat.Text)
            Assert.Equal(.frmPreFormat.cboCapacity.Text, .frmFormat.cboCapacity.Text)
            Assert.Equal("FAT32", .frmFormat.cboFileSystem.Text)
            Assert.Equal("4096 bytes", .frmFormat.cboAllocation.Text)
            Assert.Equal("Backup", .frmFormat.txtVolumeLabel.Text)
            Assert.Equal(42, .frmFormat.progBar.Value)

            ' Cancel is expected to empty frmFormat's lists, so the next create fills them again
            ' without duplicates.
            .frmFormat.btnCancel.PerformClick()
            Assert.True(.frmPreFormat.Visible)
            Assert.False(.frmFormat.Visible)
            Assert.Empty(.frmFormat.cboAllocation.Items)
            Assert.Empty(.frmFormat.cboFileSystem.Items)

            ' An empty progress box leaves the bar at 0.
            .frmPreFormat.txtProgressMade.Text = ""
            .frmPreFormat.btnCreateFormat.PerformClick()
            Assert.Equal(0, .frmFormat.progBar.Value)
            .frmFormat.btnCancel.PerformClick()

            ' Close on frmPreFormat is expected to bring frmMain back, as the comment in frmMain
            ' says.
            .frmPreFormat.btnClose.PerformClick()
            Assert.True(.frmMain.Visible)
            Assert.False(.frmPreFormat.Visible)
        End With
    End Sub

    <Fact>
    Sub BlueScreenShowsTextAndEnterGoesBack()
        With MyProject.Forms
            .frmMain.Show()
            .frmMain.btnCreateBSOD.PerformClick()
            Assert.True(.frmCreateBSOD.Visible)
            Assert.False(.frmMain.Visible)
            .frmCreateBSOD.txtError.Text = "A problem has been detected." & vbCrLf & "Press Enter to return."
            .frmCreateBSOD.btnCreateBSOD.PerformClick()
            Assert.True(.frmBSOD.Visible)
            Assert.False(.frmCreateBSOD.Visible)
            Assert.Equal("A problem has been detected." & vbCrLf & "Press Enter to return.", .frmBSOD.lblError.Text)

            ' There is no PerformClick for a key, so the handler is called directly with ChrW(13),
            ' the Enter character.
            .frmBSOD.frmBSOD_KeyPress(.frmBSOD, New KeyPressEventArgs(ChrW(13)))
            Assert.False(.frmBSOD.Visible)
            Assert.True(.frmCreateBSOD.Visible)

            .frmCreateBSOD.btnClose.PerformClick()
            Assert.True(.frmMain.Visible)
            Assert.False(.frmCreateBSOD.Visible)
        End With
    End Sub

    <Fact>
    Sub ManageCustomIconsAddsPreviewsDeletesAndSaves()
        Dim png = WritePng()
        With MyProject.Forms
            .frmMain.Show()
            ' Show(Me) makes the main form the owner, and nothing hides it, so both windows are
            ' visible.
            .frmMain.btnManageCustom.PerformClick()
            Assert.True(.frmManageCustom.Visible)
            Assert.True(.frmMain.Visible)
            .frmManageCustom.txtCustomPath.Text = png
            .frmManageCustom.btnAdd.PerformClick()
            ' Adding the same path twice keeps both copies, because the list takes duplicates.
            .frmManageCustom.btnAdd.PerformClick()
            Assert.Equal(shipped.Concat({png, png}), .frmManageCustom.cboCustomIcon.Items.Cast(Of String)())

            ' The first custom entry previews its file and can be deleted.
            .frmManageCustom.cboCustomIcon.SelectedIndex = 29
            Assert.Equal(New Size(5, 5), LoadedImage(.frmManageCustom.picPreview).Size)
            ' This deletes the selected entry at index 29. The list goes from 29 shipped + 2 added
            ' - 1 deleted = 30 items.
            .frmManageCustom.btnDelete.PerformClick()
            Assert.Equal(30, .frmManageCustom.cboCustomIcon.Items.Count)

            ' Closing is expected to write the list to CustomIcons.ini and refill frmMain's combo,
            ' the way frmMain_Load reads it.
            .frmManageCustom.Close()
            Assert.Equal(shipped.Concat({png}), IO.File.ReadAllLines(ini))
            Assert.Equal(shipped.Concat({png}), .frmMain.cboCustomIcon.Items.Cast(Of String)())
        End With
    End Sub
End Class
