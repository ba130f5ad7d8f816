''' <summary>
''' A settings dialog for a solar radiation tool, with a help pane beside it. Clicking a control or
''' group box loads a matching RTF topic into RTBHelpBox from a Help folder next to the assembly, so
''' the pane always explains whatever was clicked last. Several UI states are stored only in control
''' text. The time-configuration combo's text chooses which of three date group boxes is visible.
''' The captions of btnHelp and lblOptionalSettings record whether the form is expanded. Each output
''' check box enables or disables its own path box, save button and label.
''' </summary>
Public Class Form1

    'The main form

    ' The help topics are copied beside the add-in's assembly, so they are found from any working folder.
    Private ReadOnly HelpFolder As String = IO.Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath) & "\Help"

    ''' <summary>
    ''' Clicking bare form area brings the pane back to the general topic, the same one shown when
    ''' the form loads.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click

        RTBHelpBox.LoadFile(HelpFolder & "\ToolHelp.rtf")

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This string is the first one the SelectedIndexChanged handler tests, so it is the choice
        ' that pairs with grpBoxDay.
        cboTimeConfig.Text = "Within a day"
        ' RichTextBox.LoadFile(String) expects a rich-text file. A missing or non-RTF file raises
        ' an exception out of this handler, and the same applies to every topic load below.
        RTBHelpBox.LoadFile(HelpFolder & "\ToolHelp.rtf")

    End Sub

    ''' <summary>
    ''' This uses Click rather than a selection change, so the topic appears as soon as the combo is
    ''' clicked, before any value is picked.
    ''' </summary>
    Private Sub cboTimeConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTimeConfig.Click

        ' The path is built by concatenation, so each topic name here must match its file name in
        ' the Help folder exactly.
        RTBHelpBox.LoadFile(HelpFolder & "\TimeConfiguration.rtf")

    End Sub

    Private Sub cboInFeatureOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInFeatureOption.Click

        RTBHelpBox.LoadFile(HelpFolder & "\InputFeatureOption.rtf")

    End Sub

    Private Sub cboInFeature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInFeature.Click

        RTBHelpBox.LoadFile(HelpFolder & "\InputFeature.rtf")

    End Sub

    Private Sub cboHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHeight.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Height.rtf")

    End Sub

    Private Sub cboInDEMType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInDEMType.Click

        RTBHelpBox.LoadFile(HelpFolder & "\InputDEMType.rtf")

    End Sub

    Private Sub cboInDEM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboInDEM.Click

        RTBHelpBox.LoadFile(HelpFolder & "\InputDEM.rtf")

    End Sub

    Private Sub txt3DPointPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3DPointPath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Output3DPoint.rtf")

    End Sub

    Private Sub txt2DLinePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2DLinePath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Output2DLine.rtf")

    End Sub

    Private Sub txt3DPolygonPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3DPolygonPath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Output3DPolygon.rtf")

    End Sub

    Private Sub txt3DSurfacePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3DSurfacePath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Output3DSurface.rtf")

    End Sub

    Private Sub txtDirectRadiationPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDirectRadiationPath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\OptioanalOutputDirectRadiation.rtf")

    End Sub

    Private Sub txtDiffuseRadiationPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiffuseRadiationPath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\OptioanalOutputDiffuseRadiation.rtf")

    End Sub

    Private Sub txtDirectDurationPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDirectDurationPath.Click

        RTBHelpBox.LoadFile(HelpFolder & "\OptioanalOutputDirectDuration.rtf")

    End Sub

    ''' <summary>
    ''' The three date group boxes share the combo's topic, so clicking inside any of them shows the
    ''' same help.
    ''' </summary>
    Private Sub grpBoxDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpBoxDay.Click

        RTBHelpBox.LoadFile(HelpFolder & "\TimeConfiguration.rtf")

    End Sub

    Private Sub grpBoxMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpBoxMonth.Click

        RTBHelpBox.LoadFile(HelpFolder & "\TimeConfiguration.rtf")

    End Sub

    Private Sub grpBoxYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpBoxYear.Click

        RTBHelpBox.LoadFile(HelpFolder & "\TimeConfiguration.rtf")

    End Sub

    Private Sub txtLatitude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLatitude.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Latitude.rtf")

    End Sub

    Private Sub txtHeightOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeightOffset.Click

        RTBHelpBox.LoadFile(HelpFolder & "\HeightOffset.rtf")

    End Sub

    Private Sub txtPointResolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPointResolution.Click

        RTBHelpBox.LoadFile(HelpFolder & "\OutputPointResolution.rtf")

    End Sub

    Private Sub txtSkySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSkySize.Click

        RTBHelpBox.LoadFile(HelpFolder & "\SkySize.rtf")

    End Sub

    Private Sub txtZfactor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZfactor.Click

        RTBHelpBox.LoadFile(HelpFolder & "\ZFactor.rtf")

    End Sub

    Private Sub cboSlopeAspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSlopeAspect.Click

        RTBHelpBox.LoadFile(HelpFolder & "\SlopeAndAspectInput.rtf")

    End Sub

    Private Sub txtDirection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDirection.Click

        RTBHelpBox.LoadFile(HelpFolder & "\CalculationDirection.rtf")

    End Sub

    Private Sub txtZenithDivision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZenithDivision.Click

        RTBHelpBox.LoadFile(HelpFolder & "\ZenithDivision.rtf")

    End Sub

    Private Sub txtAzimuthDivision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAzimuthDivision.Click

        RTBHelpBox.LoadFile(HelpFolder & "\AzimuthDivision.rtf")

    End Sub

    Private Sub cboDiffuseModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDiffuseModel.Click

        RTBHelpBox.LoadFile(HelpFolder & "\DiffuseModelType.rtf")

    End Sub

    Private Sub txtDiffuseProportion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiffuseProportion.Click

        RTBHelpBox.LoadFile(HelpFolder & "\DiffusePrpportion.rtf")

    End Sub

    Private Sub txtTransmitivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTransmitivity.Click

        RTBHelpBox.LoadFile(HelpFolder & "\Transmitivity.rtf")

    End Sub

#Region "Time configuration listing"
    ''' <summary>
    ''' The comparisons are exact text matches. Text matching none of the three strings leaves
    ''' visibility as it was. A match always leaves exactly one group box shown.
    ''' </summary>
    Private Sub cboTimeConfig_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTimeConfig.SelectedIndexChanged
        If cboTimeConfig.Text = "Within a day" Then
            grpBoxDay.Show()
            grpBoxMonth.Hide()
            grpBoxYear.Hide()
        ElseIf cboTimeConfig.Text = "Multiple day in a year" Then
            grpBoxDay.Hide()
            grpBoxMonth.Show()
            grpBoxYear.Hide()
        ElseIf cboTimeConfig.Text = "Whole year with monthly interval" Then
            grpBoxDay.Hide()
            grpBoxMonth.Hide()
            grpBoxYear.Show()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' A dialog opens only when the option text equals the footprint choice exactly; for any other
    ''' option the button does nothing.
    ''' </summary>
    Private Sub btnInFeatureOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInFeatureOpen.Click

        'if the the cboInFeatureOption is bulding footprint with attribute

        If cboInFeatureOption.Text = "Building footprint with height attribute" Then

            OpenFileDialog1.Title = "Select a shape file"
            OpenFileDialog1.DefaultExt = ".shp"
            OpenFileDialog1.Filter = "Shape file (*.shp)|*.shp"
            ' The chosen path goes into the combo's text rather than its item list. Cancelling
            ' leaves the earlier text unchanged.
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                cboInFeature.Text = OpenFileDialog1.FileName
            End If
        End If

    End Sub

    ''' <summary>
    ''' The button caption is the only record of the pane state. Going from 352 to 562 widens the
    ''' form by 210 pixels, which exposes the help box on the right. Hiding shrinks it back.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        If btnHelp.Text = "Show help>>" Then
            Me.Width = 562
            btnHelp.Text = "<<Hide help"
        Else
            Me.Width = 352
            btnHelp.Text = "Show help>>"
        End If

    End Sub

    ''' <summary>
    ''' The label caption holds the expanded state. Expanding raises the form from 515 to 678, a
    ''' gain of 163 pixels. It also moves Panel1 down from y 456 to 621 and stretches the help box
    ''' from 475 to 640, both by 165, so the bottom panel and the pane grow together.
    ''' </summary>
    Private Sub lblOptionalSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOptionalSettings.Click

        If lblOptionalSettings.Text = "Other optional settings >>" Then
            Me.Height = 678
            Panel1.Location = New Point(3, 621)
            lblOptionalSettings.Text = "<< Other optional settings"
            ' The help box height is set in both branches, so the pane spans the taller or shorter
            ' form in step with the panel move.
            RTBHelpBox.Height = 640
        Else
            Me.Height = 515
            Panel1.Location = New Point(3, 456)
            lblOptionalSettings.Text = "Other optional settings >>"
            RTBHelpBox.Height = 475
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form closes without reading or keeping any of the settings entered.
        Me.Close()
    End Sub


    ''' <summary>
    ''' The path box, its save button and its label are enabled or disabled as a group. Unchecking
    ''' only disables them, so a typed path stays in the box.
    ''' </summary>
    Private Sub cb3DPoint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb3DPoint.CheckedChanged
        If cb3DPoint.Checked = True Then
            txt3DPointPath.Enabled = True
            btnSave3Dpoint.Enabled = True
            Label31.Enabled = True
        Else
            txt3DPointPath.Enabled = False
            btnSave3Dpoint.Enabled = False
            Label31.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same enable-as-a-group rule as the 3D point output, here for the 2D line
    ''' controls.
    ''' </summary>
    Private Sub cb2DLine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2DLine.CheckedChanged
        If cb2DLine.Checked = True Then
            txt2DLinePath.Enabled = True
            btnSave2DLine.Enabled = True
            Label34.Enabled = True
        Else
            txt2DLinePath.Enabled = False
            btnSave2DLine.Enabled = False
            Label34.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule for the 3D polygon output controls.
    ''' </summary>
    Private Sub cb3DPolygon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb3DPolygon.CheckedChanged
        If cb3DPolygon.Checked = True Then
            txt3DPolygonPath.Enabled = True
            btnSave3DPolygon.Enabled = True
            Label36.Enabled = True
        Else
            txt3DPolygonPath.Enabled = False
            btnSave3DPolygon.Enabled = False
            Label36.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rule for the 3D surface output controls.
    ''' </summary>
    Private Sub cb3DSurface_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb3DSurface.CheckedChanged
        If cb3DSurface.Checked = True Then
            txt3DSurfacePath.Enabled = True
            btnSave3DSurface.Enabled = True
            Label37.Enabled = True
        Else
            txt3DSurfacePath.Enabled = False
            btnSave3DSurface.Enabled = False
            Label37.Enabled = False
        End If
    End Sub

End Class
