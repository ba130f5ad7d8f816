' Each test opens the dialog through the button's click and closes it again.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test opens a dialog of its
    ''' own through the button's click.
    ''' </summary>
    Private dialog As Form1 = OpenDialog()

    ''' <summary>
    ''' Runs after each test, so the next test's OpenDialog finds only its own Form1 open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        dialog.Close()
    End Sub

    ''' <summary>
    ''' The help box's first line is the title of its loaded topic; Lines(0) throws if the box is
    ''' empty.
    ''' </summary>
    Private Function HelpTitle() As String
        Return dialog.RTBHelpBox.Lines(0)
    End Function

    <Fact>
    Public Sub Opening_ShowsOnlyTheDayBoxAndTheGeneralHelp()
        Assert.True(dialog.grpBoxDay.Visible)
        Assert.False(dialog.grpBoxMonth.Visible)
        Assert.False(dialog.grpBoxYear.Visible)
        Assert.Equal("Vertical solar radiation", HelpTitle())

        ' The help is found beside the add-in, whatever folder the host runs in.
        dialog.Close()
        ' The current directory is shared by the whole process, so it is restored right after the
        ' dialog opens and before the assertion runs.
        Dim folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        dialog = OpenDialog()
        Environment.CurrentDirectory = folder
        Assert.Equal("Vertical solar radiation", HelpTitle())
    End Sub

    <Fact>
    Public Sub ClickingAField_LoadsItsOwnTopic_AndClickingTheFormBringsBackTheGeneralOne()
        ' Maps each field to the title its click should load; the combo box and the day, month and
        ' year boxes share one topic.
        Dim topics As New Dictionary(Of Windows.Forms.Control, String) From {
            {dialog.cboTimeConfig, "Time configuration"},
            {dialog.grpBoxDay, "Time configuration"},
            {dialog.grpBoxMonth, "Time configuration"},
            {dialog.grpBoxYear, "Time configuration"},
            {dialog.cboInFeatureOption, "Input feature options"},
            {dialog.cboInFeature, "Input feature"},
            {dialog.cboHeight, "Height"},
            {dialog.cboInDEMType, "Input DEM type (raster)"},
            {dialog.cboInDEM, "Input DEM"},
            {dialog.txt3DPointPath, "Output features: 3D point"},
            {dialog.txt2DLinePath, "Output features: 2D line"},
            {dialog.txt3DPolygonPath, "Output features: 3D polygon"},
            {dialog.txt3DSurfacePath, "Output features: 3D Surface"},
            {dialog.txtDirectRadiationPath, "Output direct radiation features (Optional)"},
            {dialog.txtDiffuseRadiationPath, "Output diffuse radiation features (Optional)"},
            {dialog.txtDirectDurationPath, "Output direct duration features (Optional)"},
            {dialog.txtLatitude, "Latitude [Deg]"},
            {dialog.txtHeightOffset, "Height offset (optional) [m]"},
            {dialog.txtPointResolution, "Output point resolution (optional) [m]"},
            {dialog.txtSkySize, "Sky size/ Resolution (Optional) [Cells]"},
            {dialog.txtZfactor, "Z factor (Optional)"},
            {dialog.cboSlopeAspect, "Slope and Aspect input type (Optional)"},
            {dialog.txtDirection, "Calculation direction (Optional)"},
            {dialog.txtZenithDivision, "Zenith division (Optional)"},
            {dialog.txtAzimuthDivision, "Azimuth division (Optional)"},
            {dialog.cboDiffuseModel, "Diffuse model type (Optional)"},
            {dialog.txtDiffuseProportion, "Diffuse proportion (Optional)"},
            {dialog.txtTransmitivity, "Transmitivity (Optional)"}}
        For Each topic In topics
            ' Text and combo boxes have no PerformClick, so the click goes through UserClick; each
            ' click must replace the previous topic, not append to it.
            UserClick(topic.Key)
            Assert.Equal(topic.Value, HelpTitle())
        Next

        ' A click on the form's own background must bring back the general topic, whichever field
        ' was last clicked.
        UserClick(dialog)
        Assert.Equal("Vertical solar radiation", HelpTitle())
    End Sub

    <Fact>
    Public Sub EachTimeConfiguration_ShowsOnlyItsOwnBox()
        Dim boxes() As Windows.Forms.GroupBox = {dialog.grpBoxDay, dialog.grpBoxMonth, dialog.grpBoxYear}
        ' The order 1, 2, 0 makes each assignment differ from the one before, and
        ' SelectedIndexChanged only fires on a change; index 0 is day, 1 month and 2 year, as in
        ' boxes.
        For Each index In {1, 2, 0}
            dialog.cboTimeConfig.SelectedIndex = index
            For Each box In boxes
                Assert.Equal(box Is boxes(index), box.Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub BrowseInputFeature_LeavesTheFeatureAsItWas_ForOtherOptions()
        dialog.cboInFeatureOption.SelectedItem = "Building multipatch"
        dialog.cboInFeature.Text = "buildings"
        dialog.btnInFeatureOpen.PerformClick()
        Assert.Equal("buildings", dialog.cboInFeature.Text)
    End Sub

    ''' <summary>
    ''' Showing the help adds 210 pixels, from 352 to 562, and the help box must then fit inside the
    ''' client area.
    ''' </summary>
    <Fact>
    Public Sub ShowHelp_WidensTheForm_AndHideHelpNarrowsIt()
        dialog.btnHelp.PerformClick()
        Assert.Equal(562, dialog.Width)
        Assert.InRange(dialog.RTBHelpBox.Right, 0, dialog.ClientSize.Width)
        Assert.Equal("<<Hide help", dialog.btnHelp.Text)

        dialog.btnHelp.PerformClick()
        Assert.Equal(352, dialog.Width)
        Assert.Equal("Show help>>", dialog.btnHelp.Text)
    End Sub

    <Fact>
    Public Sub OtherOptionalSettings_ExpandsAndCollapses()
        UserClick(dialog.lblOptionalSettings)
        ' Expanding grows the form by 163, from 515 to 678, while Panel1 moves down by 165, from y
        ' 456 to 621, and the help box grows by the same 165, from 475 to 640.
        Assert.Equal(678, dialog.Height)
        Assert.Equal(New Point(3, 621), dialog.Panel1.Location)
        Assert.Equal("<< Other optional settings", dialog.lblOptionalSettings.Text)
        Assert.Equal(640, dialog.RTBHelpBox.Height)

        UserClick(dialog.lblOptionalSettings)
        Assert.Equal(515, dialog.Height)
        Assert.Equal(New Point(3, 456), dialog.Panel1.Location)
        ' After collapsing, the panel must again sit clear of the label that toggles it.
        Assert.False(dialog.lblOptionalSettings.Bounds.IntersectsWith(dialog.Panel1.Bounds))
        Assert.Equal("Other optional settings >>", dialog.lblOptionalSettings.Text)
        Assert.Equal(475, dialog.RTBHelpBox.Height)
    End Sub

    <Fact>
    Public Sub EachOutputCheckbox_EnablesAndDisablesItsOwnRow()
        ' The first control of each row is its checkbox; the rest are what that checkbox should
        ' enable.
        Dim rows()() As Windows.Forms.Control = {
            New Windows.Forms.Control() {dialog.cb3DPoint, dialog.txt3DPointPath, dialog.btnSave3Dpoint, dialog.Label31},
            New Windows.Forms.Control() {dialog.cb2DLine, dialog.txt2DLinePath, dialog.btnSave2DLine, dialog.Label34},
            New Windows.Forms.Control() {dialog.cb3DPolygon, dialog.txt3DPolygonPath, dialog.btnSave3DPolygon, dialog.Label36},
            New Windows.Forms.Control() {dialog.cb3DSurface, dialog.txt3DSurfacePath, dialog.btnSave3DSurface, dialog.Label37}}
        For Each row In rows
            For Each ticked In {True, False}
                ' A CheckBox's OnClick toggles Checked, so the first click ticks the row and the
                ' second unticks it; each row must start unticked.
                UserClick(row(0))
                ' Every other row's controls are checked too, so ticking one row must not enable
                ' another.
                For Each control In rows.SelectMany(Function(r) r.Skip(1))
                    Assert.Equal(ticked AndAlso row.Contains(control), control.Enabled)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub Cancel_ClosesTheDialog()
        dialog.btnCancel.PerformClick()
        ' Closing a modelessly shown form disposes it, so IsDisposed shows the dialog was closed.
        Assert.True(dialog.IsDisposed)
    End Sub

End Class
