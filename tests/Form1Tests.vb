' Each test opens the dialog through the button's click and closes it again.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly dialog As Form1 = OpenDialog()

    Public Sub Dispose() Implements IDisposable.Dispose
        dialog.Close()
    End Sub

    Private Function HelpTitle() As String
        Return dialog.RTBHelpBox.Lines(0)
    End Function

    <Fact>
    Public Sub Opening_ShowsOnlyTheDayBoxAndTheGeneralHelp()
        Assert.True(dialog.grpBoxDay.Visible)
        Assert.False(dialog.grpBoxMonth.Visible)
        Assert.False(dialog.grpBoxYear.Visible)
        Assert.Equal("Vertical solar radiation", HelpTitle())
    End Sub

    <Fact>
    Public Sub ClickingAField_LoadsItsOwnTopic_AndClickingTheFormBringsBackTheGeneralOne()
        Dim topics As New List(Of Tuple(Of Windows.Forms.Control, String)) From {
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboTimeConfig, "Time configuration"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.grpBoxDay, "Time configuration"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.grpBoxMonth, "Time configuration"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.grpBoxYear, "Time configuration"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboInFeatureOption, "Input feature options"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboInFeature, "Input feature"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboHeight, "Height"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboInDEMType, "Input DEM type (raster)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboInDEM, "Input DEM"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txt3DPointPath, "Output features: 3D point"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txt2DLinePath, "Output features: 2D line"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txt3DPolygonPath, "Output features: 3D polygon"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txt3DSurfacePath, "Output features: 3D Surface"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtDirectRadiationPath, "Output direct radiation features (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtDiffuseRadiationPath, "Output diffuse radiation features (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtDirectDurationPath, "Output direct duration features (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtLatitude, "Latitude [Deg]"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtHeightOffset, "Height offset (optional) [m]"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtPointResolution, "Output point resolution (optional) [m]"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtSkySize, "Sky size/ Resolution (Optional) [Cells]"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtZfactor, "Z factor (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboSlopeAspect, "Slope and Aspect input type (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtDirection, "Calculation direction (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtZenithDivision, "Zenith division (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtAzimuthDivision, "Azimuth division (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.cboDiffuseModel, "Diffuse model type (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtDiffuseProportion, "Diffuse proportion (Optional)"),
            Tuple.Create(Of Windows.Forms.Control, String)(dialog.txtTransmitivity, "Transmitivity (Optional)")}
        For Each topic In topics
            UserClick(topic.Item1)
            Assert.Equal(topic.Item2, HelpTitle())
        Next

        UserClick(dialog)
        Assert.Equal("Vertical solar radiation", HelpTitle())
    End Sub

    <Fact>
    Public Sub EachTimeConfiguration_ShowsOnlyItsOwnBox()
        Dim boxes() As Windows.Forms.GroupBox = {dialog.grpBoxDay, dialog.grpBoxMonth, dialog.grpBoxYear}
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

    <Fact>
    Public Sub ShowHelp_WidensTheForm_AndHideHelpNarrowsIt()
        dialog.btnHelp.PerformClick()
        Assert.Equal(562, dialog.Width)
        Assert.Equal("<<Hide help", dialog.btnHelp.Text)

        dialog.btnHelp.PerformClick()
        Assert.Equal(352, dialog.Width)
        Assert.Equal("Show help>>", dialog.btnHelp.Text)
    End Sub

    <Fact>
    Public Sub OtherOptionalSettings_ExpandsAndCollapses()
        UserClick(dialog.lblOptionalSettings)
        Assert.Equal(678, dialog.Height)
        Assert.Equal(New Point(3, 621), dialog.Panel1.Location)
        Assert.Equal("<< Other optional settings", dialog.lblOptionalSettings.Text)
        Assert.Equal(640, dialog.RTBHelpBox.Height)

        UserClick(dialog.lblOptionalSettings)
        Assert.Equal(515, dialog.Height)
        Assert.Equal(New Point(3, 456), dialog.Panel1.Location)
        Assert.Equal("Other optional settings >>", dialog.lblOptionalSettings.Text)
        Assert.Equal(475, dialog.RTBHelpBox.Height)
    End Sub

    <Fact>
    Public Sub EachOutputCheckbox_EnablesAndDisablesItsOwnRow()
        Dim rows()() As Windows.Forms.Control = {
            New Windows.Forms.Control() {dialog.cb3DPoint, dialog.txt3DPointPath, dialog.btnSave3Dpoint, dialog.Label31},
            New Windows.Forms.Control() {dialog.cb2DLine, dialog.txt2DLinePath, dialog.btnSave2DLine, dialog.Label34},
            New Windows.Forms.Control() {dialog.cb2DPolygon, dialog.txt3DPolygonPath, dialog.btnSave2DPolygon, dialog.Label36},
            New Windows.Forms.Control() {dialog.cb3DSurface, dialog.txt3DSurfacePath, dialog.btnSave3DSurface, dialog.Label37}}
        For Each row In rows
            For Each ticked In {True, False}
                UserClick(row(0))
                For Each control In rows.SelectMany(Function(r) r.Skip(1))
                    Assert.Equal(ticked AndAlso row.Contains(control), control.Enabled)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub Cancel_ClosesTheDialog()
        dialog.btnCancel.PerformClick()
        Assert.True(dialog.IsDisposed)
    End Sub

End Class
