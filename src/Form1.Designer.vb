<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboInFeatureOption = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboTimeConfig = New System.Windows.Forms.ComboBox()
        Me.grpBoxDay = New System.Windows.Forms.GroupBox()
        Me.txtDayHourInt = New System.Windows.Forms.TextBox()
        Me.txtDayEndTime = New System.Windows.Forms.TextBox()
        Me.txtDayStartTime = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpDay = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpBoxMonth = New System.Windows.Forms.GroupBox()
        Me.txtMonthDayInt = New System.Windows.Forms.TextBox()
        Me.txtMonthHourInt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpMonthEnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpMonthStart = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grpBoxYear = New System.Windows.Forms.GroupBox()
        Me.txtYearHourInt = New System.Windows.Forms.TextBox()
        Me.txtYearDayInt = New System.Windows.Forms.TextBox()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.btnInFeatureOpen = New System.Windows.Forms.Button()
        Me.cboInFeature = New System.Windows.Forms.ComboBox()
        Me.cboInDEMType = New System.Windows.Forms.ComboBox()
        Me.btnInDEMOpen = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.grpBoxInput = New System.Windows.Forms.GroupBox()
        Me.cboHeight = New System.Windows.Forms.ComboBox()
        Me.cboInDEM = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt3DSurfacePath = New System.Windows.Forms.TextBox()
        Me.txt3DPolygonPath = New System.Windows.Forms.TextBox()
        Me.txt2DLinePath = New System.Windows.Forms.TextBox()
        Me.txt3DPointPath = New System.Windows.Forms.TextBox()
        Me.btnSave3DSurface = New System.Windows.Forms.Button()
        Me.btnSave3DPolygon = New System.Windows.Forms.Button()
        Me.btnSave2DLine = New System.Windows.Forms.Button()
        Me.btnSave3Dpoint = New System.Windows.Forms.Button()
        Me.cb3DSurface = New System.Windows.Forms.CheckBox()
        Me.cb3DPolygon = New System.Windows.Forms.CheckBox()
        Me.cb2DLine = New System.Windows.Forms.CheckBox()
        Me.cb3DPoint = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.RTBHelpBox = New System.Windows.Forms.RichTextBox()
        Me.btnSaveDirectDuration = New System.Windows.Forms.Button()
        Me.txtDirectDurationPath = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnSaveDiffuseRadiation = New System.Windows.Forms.Button()
        Me.txtDiffuseRadiationPath = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnSaveDirectRadiation = New System.Windows.Forms.Button()
        Me.txtDirectRadiationPath = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tabOutputFeature = New System.Windows.Forms.TabControl()
        Me.tabPageOutput = New System.Windows.Forms.TabPage()
        Me.tabPageOptionalOut = New System.Windows.Forms.TabPage()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblOptionalSettings = New System.Windows.Forms.Label()
        Me.tabOptionalSettings = New System.Windows.Forms.TabControl()
        Me.tabPageSpatial = New System.Windows.Forms.TabPage()
        Me.txtPointResolution = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtHeightOffset = New System.Windows.Forms.TextBox()
        Me.txtSkySize = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtLatitude = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.tabPageTopographic = New System.Windows.Forms.TabPage()
        Me.txtDirection = New System.Windows.Forms.TextBox()
        Me.txtZfactor = New System.Windows.Forms.TextBox()
        Me.cboSlopeAspect = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.tabPageRadiation = New System.Windows.Forms.TabPage()
        Me.txtTransmitivity = New System.Windows.Forms.TextBox()
        Me.txtAzimuthDivision = New System.Windows.Forms.TextBox()
        Me.txtDiffuseProportion = New System.Windows.Forms.TextBox()
        Me.txtZenithDivision = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.cboDiffuseModel = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.grpBoxDay.SuspendLayout()
        Me.grpBoxMonth.SuspendLayout()
        Me.grpBoxYear.SuspendLayout()
        Me.grpBoxInput.SuspendLayout()
        Me.tabOutputFeature.SuspendLayout()
        Me.tabPageOutput.SuspendLayout()
        Me.tabPageOptionalOut.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabOptionalSettings.SuspendLayout()
        Me.tabPageSpatial.SuspendLayout()
        Me.tabPageTopographic.SuspendLayout()
        Me.tabPageRadiation.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input feature options"
        '
        'cboInFeatureOption
        '
        Me.cboInFeatureOption.FormattingEnabled = True
        Me.cboInFeatureOption.Items.AddRange(New Object() {"Building footprint with height attribute", "Building multipatch", "CityGML format of building"})
        Me.cboInFeatureOption.Location = New System.Drawing.Point(112, 22)
        Me.cboInFeatureOption.Name = "cboInFeatureOption"
        Me.cboInFeatureOption.Size = New System.Drawing.Size(201, 21)
        Me.cboInFeatureOption.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 307)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Time configuration"
        '
        'cboTimeConfig
        '
        Me.cboTimeConfig.FormattingEnabled = True
        Me.cboTimeConfig.Items.AddRange(New Object() {"Within a day", "Multiple day in a year", "Whole year with monthly interval"})
        Me.cboTimeConfig.Location = New System.Drawing.Point(5, 323)
        Me.cboTimeConfig.Name = "cboTimeConfig"
        Me.cboTimeConfig.Size = New System.Drawing.Size(334, 21)
        Me.cboTimeConfig.TabIndex = 3
        '
        'grpBoxDay
        '
        Me.grpBoxDay.Controls.Add(Me.txtDayHourInt)
        Me.grpBoxDay.Controls.Add(Me.txtDayEndTime)
        Me.grpBoxDay.Controls.Add(Me.txtDayStartTime)
        Me.grpBoxDay.Controls.Add(Me.Label5)
        Me.grpBoxDay.Controls.Add(Me.Label3)
        Me.grpBoxDay.Controls.Add(Me.dtpDay)
        Me.grpBoxDay.Controls.Add(Me.Label14)
        Me.grpBoxDay.Controls.Add(Me.Label4)
        Me.grpBoxDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxDay.Location = New System.Drawing.Point(5, 350)
        Me.grpBoxDay.Name = "grpBoxDay"
        Me.grpBoxDay.Size = New System.Drawing.Size(334, 79)
        Me.grpBoxDay.TabIndex = 4
        Me.grpBoxDay.TabStop = False
        Me.grpBoxDay.Text = "Date and time setting"
        '
        'txtDayHourInt
        '
        Me.txtDayHourInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDayHourInt.Location = New System.Drawing.Point(287, 51)
        Me.txtDayHourInt.Name = "txtDayHourInt"
        Me.txtDayHourInt.Size = New System.Drawing.Size(40, 20)
        Me.txtDayHourInt.TabIndex = 17
        '
        'txtDayEndTime
        '
        Me.txtDayEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDayEndTime.Location = New System.Drawing.Point(161, 51)
        Me.txtDayEndTime.Name = "txtDayEndTime"
        Me.txtDayEndTime.Size = New System.Drawing.Size(40, 20)
        Me.txtDayEndTime.TabIndex = 7
        '
        'txtDayStartTime
        '
        Me.txtDayStartTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDayStartTime.Location = New System.Drawing.Point(52, 51)
        Me.txtDayStartTime.Name = "txtDayStartTime"
        Me.txtDayStartTime.Size = New System.Drawing.Size(40, 20)
        Me.txtDayStartTime.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Start time"
        '
        'dtpDay
        '
        Me.dtpDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDay.Location = New System.Drawing.Point(62, 19)
        Me.dtpDay.Name = "dtpDay"
        Me.dtpDay.Size = New System.Drawing.Size(181, 20)
        Me.dtpDay.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(220, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Hour interval"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(114, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "End time"
        '
        'grpBoxMonth
        '
        Me.grpBoxMonth.Controls.Add(Me.txtMonthDayInt)
        Me.grpBoxMonth.Controls.Add(Me.txtMonthHourInt)
        Me.grpBoxMonth.Controls.Add(Me.Label16)
        Me.grpBoxMonth.Controls.Add(Me.dtpMonthEnd)
        Me.grpBoxMonth.Controls.Add(Me.dtpMonthStart)
        Me.grpBoxMonth.Controls.Add(Me.Label15)
        Me.grpBoxMonth.Controls.Add(Me.Label9)
        Me.grpBoxMonth.Controls.Add(Me.Label10)
        Me.grpBoxMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxMonth.Location = New System.Drawing.Point(5, 350)
        Me.grpBoxMonth.Name = "grpBoxMonth"
        Me.grpBoxMonth.Size = New System.Drawing.Size(334, 79)
        Me.grpBoxMonth.TabIndex = 14
        Me.grpBoxMonth.TabStop = False
        Me.grpBoxMonth.Text = "Date and time setting"
        '
        'txtMonthDayInt
        '
        Me.txtMonthDayInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonthDayInt.Location = New System.Drawing.Point(70, 50)
        Me.txtMonthDayInt.Name = "txtMonthDayInt"
        Me.txtMonthDayInt.Size = New System.Drawing.Size(44, 20)
        Me.txtMonthDayInt.TabIndex = 22
        '
        'txtMonthHourInt
        '
        Me.txtMonthHourInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonthHourInt.Location = New System.Drawing.Point(281, 50)
        Me.txtMonthHourInt.Name = "txtMonthHourInt"
        Me.txtMonthHourInt.Size = New System.Drawing.Size(44, 20)
        Me.txtMonthHourInt.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Day interval"
        '
        'dtpMonthEnd
        '
        Me.dtpMonthEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMonthEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMonthEnd.Location = New System.Drawing.Point(216, 19)
        Me.dtpMonthEnd.Name = "dtpMonthEnd"
        Me.dtpMonthEnd.Size = New System.Drawing.Size(109, 20)
        Me.dtpMonthEnd.TabIndex = 9
        '
        'dtpMonthStart
        '
        Me.dtpMonthStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMonthStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpMonthStart.Location = New System.Drawing.Point(57, 19)
        Me.dtpMonthStart.Name = "dtpMonthStart"
        Me.dtpMonthStart.Size = New System.Drawing.Size(112, 20)
        Me.dtpMonthStart.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(211, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 13)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Hour interval"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Start date"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(168, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "End date"
        '
        'grpBoxYear
        '
        Me.grpBoxYear.Controls.Add(Me.txtYearHourInt)
        Me.grpBoxYear.Controls.Add(Me.txtYearDayInt)
        Me.grpBoxYear.Controls.Add(Me.txtYear)
        Me.grpBoxYear.Controls.Add(Me.Label13)
        Me.grpBoxYear.Controls.Add(Me.Label11)
        Me.grpBoxYear.Controls.Add(Me.Label12)
        Me.grpBoxYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxYear.Location = New System.Drawing.Point(5, 350)
        Me.grpBoxYear.Name = "grpBoxYear"
        Me.grpBoxYear.Size = New System.Drawing.Size(334, 79)
        Me.grpBoxYear.TabIndex = 15
        Me.grpBoxYear.TabStop = False
        Me.grpBoxYear.Text = "Date and time setting"
        '
        'txtYearHourInt
        '
        Me.txtYearHourInt.Location = New System.Drawing.Point(275, 50)
        Me.txtYearHourInt.Name = "txtYearHourInt"
        Me.txtYearHourInt.Size = New System.Drawing.Size(44, 20)
        Me.txtYearHourInt.TabIndex = 19
        '
        'txtYearDayInt
        '
        Me.txtYearDayInt.Location = New System.Drawing.Point(70, 50)
        Me.txtYearDayInt.Name = "txtYearDayInt"
        Me.txtYearDayInt.Size = New System.Drawing.Size(44, 20)
        Me.txtYearDayInt.TabIndex = 18
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(38, 20)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(50, 20)
        Me.txtYear.TabIndex = 17
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(208, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Hour interval"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Day interval"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Year"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnInFeatureOpen
        '
        Me.btnInFeatureOpen.BackgroundImage = CType(resources.GetObject("btnInFeatureOpen.BackgroundImage"), System.Drawing.Image)
        Me.btnInFeatureOpen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInFeatureOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnInFeatureOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInFeatureOpen.Location = New System.Drawing.Point(186, 48)
        Me.btnInFeatureOpen.Name = "btnInFeatureOpen"
        Me.btnInFeatureOpen.Size = New System.Drawing.Size(20, 20)
        Me.btnInFeatureOpen.TabIndex = 21
        Me.btnInFeatureOpen.UseVisualStyleBackColor = True
        '
        'cboInFeature
        '
        Me.cboInFeature.FormattingEnabled = True
        Me.cboInFeature.Location = New System.Drawing.Point(76, 50)
        Me.cboInFeature.Name = "cboInFeature"
        Me.cboInFeature.Size = New System.Drawing.Size(114, 21)
        Me.cboInFeature.TabIndex = 35
        '
        'cboInDEMType
        '
        Me.cboInDEMType.FormattingEnabled = True
        Me.cboInDEMType.Items.AddRange(New Object() {"Digital terrain model (DTM)", "Digital surface model (DSM)"})
        Me.cboInDEMType.Location = New System.Drawing.Point(127, 76)
        Me.cboInDEMType.Name = "cboInDEMType"
        Me.cboInDEMType.Size = New System.Drawing.Size(181, 21)
        Me.cboInDEMType.TabIndex = 38
        '
        'btnInDEMOpen
        '
        Me.btnInDEMOpen.BackgroundImage = CType(resources.GetObject("btnInDEMOpen.BackgroundImage"), System.Drawing.Image)
        Me.btnInDEMOpen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInDEMOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnInDEMOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnInDEMOpen.Location = New System.Drawing.Point(310, 104)
        Me.btnInDEMOpen.Name = "btnInDEMOpen"
        Me.btnInDEMOpen.Size = New System.Drawing.Size(20, 20)
        Me.btnInDEMOpen.TabIndex = 37
        Me.btnInDEMOpen.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 13)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Input DEM type (raster)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(5, 51)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 13)
        Me.Label29.TabIndex = 39
        Me.Label29.Text = "Input feature"
        '
        'grpBoxInput
        '
        Me.grpBoxInput.Controls.Add(Me.cboHeight)
        Me.grpBoxInput.Controls.Add(Me.cboInDEM)
        Me.grpBoxInput.Controls.Add(Me.Label39)
        Me.grpBoxInput.Controls.Add(Me.btnInDEMOpen)
        Me.grpBoxInput.Controls.Add(Me.cboInDEMType)
        Me.grpBoxInput.Controls.Add(Me.Label29)
        Me.grpBoxInput.Controls.Add(Me.Label1)
        Me.grpBoxInput.Controls.Add(Me.btnInFeatureOpen)
        Me.grpBoxInput.Controls.Add(Me.Label8)
        Me.grpBoxInput.Controls.Add(Me.Label40)
        Me.grpBoxInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBoxInput.Location = New System.Drawing.Point(5, 2)
        Me.grpBoxInput.Name = "grpBoxInput"
        Me.grpBoxInput.Size = New System.Drawing.Size(334, 134)
        Me.grpBoxInput.TabIndex = 40
        Me.grpBoxInput.TabStop = False
        Me.grpBoxInput.Text = "Input feature"
        '
        'cboHeight
        '
        Me.cboHeight.FormattingEnabled = True
        Me.cboHeight.Location = New System.Drawing.Point(251, 48)
        Me.cboHeight.Name = "cboHeight"
        Me.cboHeight.Size = New System.Drawing.Size(57, 21)
        Me.cboHeight.TabIndex = 42
        '
        'cboInDEM
        '
        Me.cboInDEM.FormattingEnabled = True
        Me.cboInDEM.Location = New System.Drawing.Point(70, 104)
        Me.cboInDEM.Name = "cboInDEM"
        Me.cboInDEM.Size = New System.Drawing.Size(238, 21)
        Me.cboInDEM.TabIndex = 40
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(4, 107)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 13)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "Input DEM"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(215, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(38, 13)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "Height"
        '
        'txt3DSurfacePath
        '
        Me.txt3DSurfacePath.Enabled = False
        Me.txt3DSurfacePath.Location = New System.Drawing.Point(76, 90)
        Me.txt3DSurfacePath.Name = "txt3DSurfacePath"
        Me.txt3DSurfacePath.Size = New System.Drawing.Size(225, 20)
        Me.txt3DSurfacePath.TabIndex = 57
        '
        'txt3DPolygonPath
        '
        Me.txt3DPolygonPath.Enabled = False
        Me.txt3DPolygonPath.Location = New System.Drawing.Point(76, 63)
        Me.txt3DPolygonPath.Name = "txt3DPolygonPath"
        Me.txt3DPolygonPath.Size = New System.Drawing.Size(225, 20)
        Me.txt3DPolygonPath.TabIndex = 56
        '
        'txt2DLinePath
        '
        Me.txt2DLinePath.Enabled = False
        Me.txt2DLinePath.Location = New System.Drawing.Point(76, 36)
        Me.txt2DLinePath.Name = "txt2DLinePath"
        Me.txt2DLinePath.Size = New System.Drawing.Size(225, 20)
        Me.txt2DLinePath.TabIndex = 55
        '
        'txt3DPointPath
        '
        Me.txt3DPointPath.Enabled = False
        Me.txt3DPointPath.Location = New System.Drawing.Point(76, 9)
        Me.txt3DPointPath.Name = "txt3DPointPath"
        Me.txt3DPointPath.Size = New System.Drawing.Size(225, 20)
        Me.txt3DPointPath.TabIndex = 54
        '
        'btnSave3DSurface
        '
        Me.btnSave3DSurface.BackgroundImage = CType(resources.GetObject("btnSave3DSurface.BackgroundImage"), System.Drawing.Image)
        Me.btnSave3DSurface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave3DSurface.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave3DSurface.Enabled = False
        Me.btnSave3DSurface.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave3DSurface.Location = New System.Drawing.Point(303, 90)
        Me.btnSave3DSurface.Name = "btnSave3DSurface"
        Me.btnSave3DSurface.Size = New System.Drawing.Size(20, 20)
        Me.btnSave3DSurface.TabIndex = 53
        Me.btnSave3DSurface.UseVisualStyleBackColor = True
        '
        'btnSave3DPolygon
        '
        Me.btnSave3DPolygon.BackgroundImage = CType(resources.GetObject("btnSave3DPolygon.BackgroundImage"), System.Drawing.Image)
        Me.btnSave3DPolygon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave3DPolygon.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave3DPolygon.Enabled = False
        Me.btnSave3DPolygon.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave3DPolygon.Location = New System.Drawing.Point(303, 63)
        Me.btnSave3DPolygon.Name = "btnSave3DPolygon"
        Me.btnSave3DPolygon.Size = New System.Drawing.Size(20, 20)
        Me.btnSave3DPolygon.TabIndex = 51
        Me.btnSave3DPolygon.UseVisualStyleBackColor = True
        '
        'btnSave2DLine
        '
        Me.btnSave2DLine.BackgroundImage = CType(resources.GetObject("btnSave2DLine.BackgroundImage"), System.Drawing.Image)
        Me.btnSave2DLine.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave2DLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave2DLine.Enabled = False
        Me.btnSave2DLine.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave2DLine.Location = New System.Drawing.Point(303, 36)
        Me.btnSave2DLine.Name = "btnSave2DLine"
        Me.btnSave2DLine.Size = New System.Drawing.Size(20, 20)
        Me.btnSave2DLine.TabIndex = 49
        Me.btnSave2DLine.UseVisualStyleBackColor = True
        '
        'btnSave3Dpoint
        '
        Me.btnSave3Dpoint.BackgroundImage = CType(resources.GetObject("btnSave3Dpoint.BackgroundImage"), System.Drawing.Image)
        Me.btnSave3Dpoint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave3Dpoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave3Dpoint.Enabled = False
        Me.btnSave3Dpoint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave3Dpoint.Location = New System.Drawing.Point(303, 9)
        Me.btnSave3Dpoint.Name = "btnSave3Dpoint"
        Me.btnSave3Dpoint.Size = New System.Drawing.Size(20, 20)
        Me.btnSave3Dpoint.TabIndex = 42
        Me.btnSave3Dpoint.UseVisualStyleBackColor = True
        '
        'cb3DSurface
        '
        Me.cb3DSurface.AutoSize = True
        Me.cb3DSurface.Location = New System.Drawing.Point(7, 93)
        Me.cb3DSurface.Name = "cb3DSurface"
        Me.cb3DSurface.Size = New System.Drawing.Size(15, 14)
        Me.cb3DSurface.TabIndex = 48
        Me.cb3DSurface.UseVisualStyleBackColor = True
        '
        'cb3DPolygon
        '
        Me.cb3DPolygon.AutoSize = True
        Me.cb3DPolygon.Location = New System.Drawing.Point(8, 66)
        Me.cb3DPolygon.Name = "cb3DPolygon"
        Me.cb3DPolygon.Size = New System.Drawing.Size(15, 14)
        Me.cb3DPolygon.TabIndex = 47
        Me.cb3DPolygon.UseVisualStyleBackColor = True
        '
        'cb2DLine
        '
        Me.cb2DLine.AutoSize = True
        Me.cb2DLine.Location = New System.Drawing.Point(8, 39)
        Me.cb2DLine.Name = "cb2DLine"
        Me.cb2DLine.Size = New System.Drawing.Size(15, 14)
        Me.cb2DLine.TabIndex = 46
        Me.cb2DLine.UseVisualStyleBackColor = True
        '
        'cb3DPoint
        '
        Me.cb3DPoint.AutoSize = True
        Me.cb3DPoint.Location = New System.Drawing.Point(8, 10)
        Me.cb3DPoint.Name = "cb3DPoint"
        Me.cb3DPoint.Size = New System.Drawing.Size(15, 14)
        Me.cb3DPoint.TabIndex = 45
        Me.cb3DPoint.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Enabled = False
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(20, 93)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 13)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "3D Surface "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Enabled = False
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(20, 67)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(64, 13)
        Me.Label36.TabIndex = 43
        Me.Label36.Text = "3D polygon "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Enabled = False
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(20, 39)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 13)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "2D line "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(20, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "3D point "
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.SystemColors.Desktop
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btnStart.Location = New System.Drawing.Point(2, 3)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(135, 23)
        Me.btnStart.TabIndex = 42
        Me.btnStart.Text = "<< START >>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  "
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(253, 3)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(83, 23)
        Me.btnHelp.TabIndex = 43
        Me.btnHelp.Text = "Show help>>"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'RTBHelpBox
        '
        Me.RTBHelpBox.Location = New System.Drawing.Point(349, 7)
        Me.RTBHelpBox.Name = "RTBHelpBox"
        Me.RTBHelpBox.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTBHelpBox.ShowSelectionMargin = True
        Me.RTBHelpBox.Size = New System.Drawing.Size(201, 475)
        Me.RTBHelpBox.TabIndex = 45
        Me.RTBHelpBox.Text = ""
        '
        'btnSaveDirectDuration
        '
        Me.btnSaveDirectDuration.BackgroundImage = CType(resources.GetObject("btnSaveDirectDuration.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveDirectDuration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveDirectDuration.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSaveDirectDuration.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveDirectDuration.Location = New System.Drawing.Point(299, 97)
        Me.btnSaveDirectDuration.Name = "btnSaveDirectDuration"
        Me.btnSaveDirectDuration.Size = New System.Drawing.Size(20, 20)
        Me.btnSaveDirectDuration.TabIndex = 33
        Me.btnSaveDirectDuration.UseVisualStyleBackColor = True
        '
        'txtDirectDurationPath
        '
        Me.txtDirectDurationPath.Location = New System.Drawing.Point(6, 97)
        Me.txtDirectDurationPath.Name = "txtDirectDurationPath"
        Me.txtDirectDurationPath.Size = New System.Drawing.Size(287, 20)
        Me.txtDirectDurationPath.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 81)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(198, 13)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "Output direct duration features (Optional)"
        '
        'btnSaveDiffuseRadiation
        '
        Me.btnSaveDiffuseRadiation.BackgroundImage = CType(resources.GetObject("btnSaveDiffuseRadiation.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveDiffuseRadiation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveDiffuseRadiation.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSaveDiffuseRadiation.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveDiffuseRadiation.Location = New System.Drawing.Point(299, 58)
        Me.btnSaveDiffuseRadiation.Name = "btnSaveDiffuseRadiation"
        Me.btnSaveDiffuseRadiation.Size = New System.Drawing.Size(20, 20)
        Me.btnSaveDiffuseRadiation.TabIndex = 32
        Me.btnSaveDiffuseRadiation.UseVisualStyleBackColor = True
        '
        'txtDiffuseRadiationPath
        '
        Me.txtDiffuseRadiationPath.Location = New System.Drawing.Point(6, 58)
        Me.txtDiffuseRadiationPath.Name = "txtDiffuseRadiationPath"
        Me.txtDiffuseRadiationPath.Size = New System.Drawing.Size(287, 20)
        Me.txtDiffuseRadiationPath.TabIndex = 27
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(5, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(205, 13)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Output diffuse radiation features (Optional)"
        '
        'btnSaveDirectRadiation
        '
        Me.btnSaveDirectRadiation.BackgroundImage = CType(resources.GetObject("btnSaveDirectRadiation.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveDirectRadiation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveDirectRadiation.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSaveDirectRadiation.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSaveDirectRadiation.Location = New System.Drawing.Point(299, 17)
        Me.btnSaveDirectRadiation.Name = "btnSaveDirectRadiation"
        Me.btnSaveDirectRadiation.Size = New System.Drawing.Size(20, 20)
        Me.btnSaveDirectRadiation.TabIndex = 24
        Me.btnSaveDirectRadiation.UseVisualStyleBackColor = True
        '
        'txtDirectRadiationPath
        '
        Me.txtDirectRadiationPath.Location = New System.Drawing.Point(7, 17)
        Me.txtDirectRadiationPath.Name = "txtDirectRadiationPath"
        Me.txtDirectRadiationPath.Size = New System.Drawing.Size(286, 20)
        Me.txtDirectRadiationPath.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(4, 1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 13)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Output direct radiation features (Optional)"
        '
        'tabOutputFeature
        '
        Me.tabOutputFeature.Controls.Add(Me.tabPageOutput)
        Me.tabOutputFeature.Controls.Add(Me.tabPageOptionalOut)
        Me.tabOutputFeature.Location = New System.Drawing.Point(5, 155)
        Me.tabOutputFeature.Name = "tabOutputFeature"
        Me.tabOutputFeature.SelectedIndex = 0
        Me.tabOutputFeature.Size = New System.Drawing.Size(334, 148)
        Me.tabOutputFeature.TabIndex = 46
        '
        'tabPageOutput
        '
        Me.tabPageOutput.Controls.Add(Me.Label34)
        Me.tabPageOutput.Controls.Add(Me.Label31)
        Me.tabPageOutput.Controls.Add(Me.txt3DSurfacePath)
        Me.tabPageOutput.Controls.Add(Me.cb3DPoint)
        Me.tabPageOutput.Controls.Add(Me.txt3DPolygonPath)
        Me.tabPageOutput.Controls.Add(Me.cb2DLine)
        Me.tabPageOutput.Controls.Add(Me.txt2DLinePath)
        Me.tabPageOutput.Controls.Add(Me.cb3DPolygon)
        Me.tabPageOutput.Controls.Add(Me.txt3DPointPath)
        Me.tabPageOutput.Controls.Add(Me.cb3DSurface)
        Me.tabPageOutput.Controls.Add(Me.btnSave3DSurface)
        Me.tabPageOutput.Controls.Add(Me.btnSave3Dpoint)
        Me.tabPageOutput.Controls.Add(Me.btnSave3DPolygon)
        Me.tabPageOutput.Controls.Add(Me.btnSave2DLine)
        Me.tabPageOutput.Controls.Add(Me.Label37)
        Me.tabPageOutput.Controls.Add(Me.Label36)
        Me.tabPageOutput.Location = New System.Drawing.Point(4, 22)
        Me.tabPageOutput.Name = "tabPageOutput"
        Me.tabPageOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageOutput.Size = New System.Drawing.Size(326, 122)
        Me.tabPageOutput.TabIndex = 0
        Me.tabPageOutput.Text = "Output global radiation features"
        Me.tabPageOutput.UseVisualStyleBackColor = True
        '
        'tabPageOptionalOut
        '
        Me.tabPageOptionalOut.Controls.Add(Me.txtDirectDurationPath)
        Me.tabPageOptionalOut.Controls.Add(Me.btnSaveDirectDuration)
        Me.tabPageOptionalOut.Controls.Add(Me.Label26)
        Me.tabPageOptionalOut.Controls.Add(Me.txtDirectRadiationPath)
        Me.tabPageOptionalOut.Controls.Add(Me.btnSaveDiffuseRadiation)
        Me.tabPageOptionalOut.Controls.Add(Me.txtDiffuseRadiationPath)
        Me.tabPageOptionalOut.Controls.Add(Me.Label27)
        Me.tabPageOptionalOut.Controls.Add(Me.btnSaveDirectRadiation)
        Me.tabPageOptionalOut.Controls.Add(Me.Label28)
        Me.tabPageOptionalOut.Location = New System.Drawing.Point(4, 22)
        Me.tabPageOptionalOut.Name = "tabPageOptionalOut"
        Me.tabPageOptionalOut.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageOptionalOut.Size = New System.Drawing.Size(326, 122)
        Me.tabPageOptionalOut.TabIndex = 1
        Me.tabPageOptionalOut.Text = "Optional output (3D point feature)"
        Me.tabPageOptionalOut.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 139)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(95, 13)
        Me.Label38.TabIndex = 47
        Me.Label38.Text = "Output features"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.btnStart)
        Me.Panel1.Location = New System.Drawing.Point(2, 456)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(341, 43)
        Me.Panel1.TabIndex = 48
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(161, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(87, 23)
        Me.btnCancel.TabIndex = 44
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblOptionalSettings
        '
        Me.lblOptionalSettings.AutoSize = True
        Me.lblOptionalSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblOptionalSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOptionalSettings.Location = New System.Drawing.Point(3, 436)
        Me.lblOptionalSettings.Name = "lblOptionalSettings"
        Me.lblOptionalSettings.Size = New System.Drawing.Size(153, 13)
        Me.lblOptionalSettings.TabIndex = 23
        Me.lblOptionalSettings.Text = "Other optional settings >>"
        '
        'tabOptionalSettings
        '
        Me.tabOptionalSettings.Controls.Add(Me.tabPageSpatial)
        Me.tabOptionalSettings.Controls.Add(Me.tabPageTopographic)
        Me.tabOptionalSettings.Controls.Add(Me.tabPageRadiation)
        Me.tabOptionalSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabOptionalSettings.Location = New System.Drawing.Point(5, 458)
        Me.tabOptionalSettings.Name = "tabOptionalSettings"
        Me.tabOptionalSettings.SelectedIndex = 0
        Me.tabOptionalSettings.Size = New System.Drawing.Size(334, 157)
        Me.tabOptionalSettings.TabIndex = 22
        '
        'tabPageSpatial
        '
        Me.tabPageSpatial.Controls.Add(Me.txtPointResolution)
        Me.tabPageSpatial.Controls.Add(Me.Label44)
        Me.tabPageSpatial.Controls.Add(Me.Label45)
        Me.tabPageSpatial.Controls.Add(Me.Label46)
        Me.tabPageSpatial.Controls.Add(Me.Label47)
        Me.tabPageSpatial.Controls.Add(Me.Label48)
        Me.tabPageSpatial.Controls.Add(Me.txtHeightOffset)
        Me.tabPageSpatial.Controls.Add(Me.txtSkySize)
        Me.tabPageSpatial.Controls.Add(Me.Label49)
        Me.tabPageSpatial.Controls.Add(Me.txtLatitude)
        Me.tabPageSpatial.Controls.Add(Me.Label50)
        Me.tabPageSpatial.Controls.Add(Me.Label51)
        Me.tabPageSpatial.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSpatial.Name = "tabPageSpatial"
        Me.tabPageSpatial.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageSpatial.Size = New System.Drawing.Size(326, 131)
        Me.tabPageSpatial.TabIndex = 2
        Me.tabPageSpatial.Text = "Spatial parameter"
        Me.tabPageSpatial.UseVisualStyleBackColor = True
        '
        'txtPointResolution
        '
        Me.txtPointResolution.Location = New System.Drawing.Point(164, 49)
        Me.txtPointResolution.Name = "txtPointResolution"
        Me.txtPointResolution.Size = New System.Drawing.Size(38, 20)
        Me.txtPointResolution.TabIndex = 34
        Me.txtPointResolution.Text = "1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 52)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(159, 13)
        Me.Label44.TabIndex = 33
        Me.Label44.Text = "Output point resolution (optional)"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(4, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(152, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Sky size/ Resolution (Optional)"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(204, 52)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 13)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "[m]"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(204, 83)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 13)
        Me.Label47.TabIndex = 30
        Me.Label47.Text = "[Cells]"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(98, 17)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 13)
        Me.Label48.TabIndex = 29
        Me.Label48.Text = "[Deg]"
        '
        'txtHeightOffset
        '
        Me.txtHeightOffset.Location = New System.Drawing.Point(263, 17)
        Me.txtHeightOffset.Name = "txtHeightOffset"
        Me.txtHeightOffset.Size = New System.Drawing.Size(38, 20)
        Me.txtHeightOffset.TabIndex = 25
        Me.txtHeightOffset.Text = "0"
        '
        'txtSkySize
        '
        Me.txtSkySize.Location = New System.Drawing.Point(164, 80)
        Me.txtSkySize.Name = "txtSkySize"
        Me.txtSkySize.Size = New System.Drawing.Size(38, 20)
        Me.txtSkySize.TabIndex = 16
        Me.txtSkySize.Text = "200"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(152, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(113, 13)
        Me.Label49.TabIndex = 24
        Me.Label49.Text = "Height offset (optional)"
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(48, 14)
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.Size = New System.Drawing.Size(50, 20)
        Me.txtLatitude.TabIndex = 9
        Me.txtLatitude.Text = "45"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(301, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 13)
        Me.Label50.TabIndex = 32
        Me.Label50.Text = "[m]"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(45, 13)
        Me.Label51.TabIndex = 14
        Me.Label51.Text = "Latitude"
        '
        'tabPageTopographic
        '
        Me.tabPageTopographic.Controls.Add(Me.txtDirection)
        Me.tabPageTopographic.Controls.Add(Me.txtZfactor)
        Me.tabPageTopographic.Controls.Add(Me.cboSlopeAspect)
        Me.tabPageTopographic.Controls.Add(Me.Label52)
        Me.tabPageTopographic.Controls.Add(Me.Label53)
        Me.tabPageTopographic.Controls.Add(Me.Label54)
        Me.tabPageTopographic.Location = New System.Drawing.Point(4, 22)
        Me.tabPageTopographic.Name = "tabPageTopographic"
        Me.tabPageTopographic.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageTopographic.Size = New System.Drawing.Size(326, 131)
        Me.tabPageTopographic.TabIndex = 0
        Me.tabPageTopographic.Text = "Topographic parameter"
        Me.tabPageTopographic.UseVisualStyleBackColor = True
        '
        'txtDirection
        '
        Me.txtDirection.Location = New System.Drawing.Point(154, 74)
        Me.txtDirection.Name = "txtDirection"
        Me.txtDirection.Size = New System.Drawing.Size(50, 20)
        Me.txtDirection.TabIndex = 21
        Me.txtDirection.Text = "64"
        '
        'txtZfactor
        '
        Me.txtZfactor.Location = New System.Drawing.Point(95, 5)
        Me.txtZfactor.Name = "txtZfactor"
        Me.txtZfactor.Size = New System.Drawing.Size(50, 20)
        Me.txtZfactor.TabIndex = 17
        Me.txtZfactor.Text = "1"
        '
        'cboSlopeAspect
        '
        Me.cboSlopeAspect.FormattingEnabled = True
        Me.cboSlopeAspect.Items.AddRange(New Object() {"FROM_DEM", "FROM_POINTS_TABLE"})
        Me.cboSlopeAspect.Location = New System.Drawing.Point(3, 48)
        Me.cboSlopeAspect.Name = "cboSlopeAspect"
        Me.cboSlopeAspect.Size = New System.Drawing.Size(312, 21)
        Me.cboSlopeAspect.TabIndex = 20
        Me.cboSlopeAspect.Text = "FROM_DEM"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(3, 77)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(150, 13)
        Me.Label52.TabIndex = 19
        Me.Label52.Text = "Calculation direction (Optional)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(3, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(185, 13)
        Me.Label53.TabIndex = 18
        Me.Label53.Text = "Slope and Aspect input type(Optional)"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(3, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(92, 13)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Z factor (Optional)"
        '
        'tabPageRadiation
        '
        Me.tabPageRadiation.Controls.Add(Me.txtTransmitivity)
        Me.tabPageRadiation.Controls.Add(Me.txtAzimuthDivision)
        Me.tabPageRadiation.Controls.Add(Me.txtDiffuseProportion)
        Me.tabPageRadiation.Controls.Add(Me.txtZenithDivision)
        Me.tabPageRadiation.Controls.Add(Me.Label55)
        Me.tabPageRadiation.Controls.Add(Me.cboDiffuseModel)
        Me.tabPageRadiation.Controls.Add(Me.Label56)
        Me.tabPageRadiation.Controls.Add(Me.Label57)
        Me.tabPageRadiation.Controls.Add(Me.Label58)
        Me.tabPageRadiation.Controls.Add(Me.Label59)
        Me.tabPageRadiation.Location = New System.Drawing.Point(4, 22)
        Me.tabPageRadiation.Name = "tabPageRadiation"
        Me.tabPageRadiation.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageRadiation.Size = New System.Drawing.Size(326, 131)
        Me.tabPageRadiation.TabIndex = 1
        Me.tabPageRadiation.Text = "Radiation parameter"
        Me.tabPageRadiation.UseVisualStyleBackColor = True
        '
        'txtTransmitivity
        '
        Me.txtTransmitivity.Location = New System.Drawing.Point(118, 102)
        Me.txtTransmitivity.Name = "txtTransmitivity"
        Me.txtTransmitivity.Size = New System.Drawing.Size(36, 20)
        Me.txtTransmitivity.TabIndex = 31
        Me.txtTransmitivity.Text = "0,5"
        '
        'txtAzimuthDivision
        '
        Me.txtAzimuthDivision.Location = New System.Drawing.Point(294, 7)
        Me.txtAzimuthDivision.Name = "txtAzimuthDivision"
        Me.txtAzimuthDivision.Size = New System.Drawing.Size(29, 20)
        Me.txtAzimuthDivision.TabIndex = 29
        Me.txtAzimuthDivision.Text = "8"
        '
        'txtDiffuseProportion
        '
        Me.txtDiffuseProportion.Location = New System.Drawing.Point(144, 76)
        Me.txtDiffuseProportion.Name = "txtDiffuseProportion"
        Me.txtDiffuseProportion.Size = New System.Drawing.Size(36, 20)
        Me.txtDiffuseProportion.TabIndex = 27
        Me.txtDiffuseProportion.Text = "0,3"
        '
        'txtZenithDivision
        '
        Me.txtZenithDivision.Location = New System.Drawing.Point(129, 7)
        Me.txtZenithDivision.Name = "txtZenithDivision"
        Me.txtZenithDivision.Size = New System.Drawing.Size(29, 20)
        Me.txtZenithDivision.TabIndex = 23
        Me.txtZenithDivision.Text = "8"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(164, 10)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(130, 13)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "Azimuth division (Optional)"
        '
        'cboDiffuseModel
        '
        Me.cboDiffuseModel.FormattingEnabled = True
        Me.cboDiffuseModel.Items.AddRange(New Object() {"UNIFORM_SKY", "STANDARD_OVERCAST_SKY"})
        Me.cboDiffuseModel.Location = New System.Drawing.Point(7, 50)
        Me.cboDiffuseModel.Name = "cboDiffuseModel"
        Me.cboDiffuseModel.Size = New System.Drawing.Size(312, 21)
        Me.cboDiffuseModel.TabIndex = 26
        Me.cboDiffuseModel.Text = "UNIFORM_SKY"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(7, 79)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(138, 13)
        Me.Label56.TabIndex = 25
        Me.Label56.Text = "Diffuse proportion (Optional)"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(7, 34)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(142, 13)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "Diffuse model type (Optional)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(7, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(123, 13)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "Zenith division (Optional)"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(7, 106)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(113, 13)
        Me.Label59.TabIndex = 30
        Me.Label59.Text = "Transmitivity (Optional)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(346, 490)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.tabOutputFeature)
        Me.Controls.Add(Me.RTBHelpBox)
        Me.Controls.Add(Me.cboInFeature)
        Me.Controls.Add(Me.tabOptionalSettings)
        Me.Controls.Add(Me.grpBoxYear)
        Me.Controls.Add(Me.grpBoxMonth)
        Me.Controls.Add(Me.grpBoxDay)
        Me.Controls.Add(Me.cboTimeConfig)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboInFeatureOption)
        Me.Controls.Add(Me.lblOptionalSettings)
        Me.Controls.Add(Me.grpBoxInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form1"
        Me.Text = "Vertical solar radiation "
        Me.grpBoxDay.ResumeLayout(False)
        Me.grpBoxDay.PerformLayout()
        Me.grpBoxMonth.ResumeLayout(False)
        Me.grpBoxMonth.PerformLayout()
        Me.grpBoxYear.ResumeLayout(False)
        Me.grpBoxYear.PerformLayout()
        Me.grpBoxInput.ResumeLayout(False)
        Me.grpBoxInput.PerformLayout()
        Me.tabOutputFeature.ResumeLayout(False)
        Me.tabPageOutput.ResumeLayout(False)
        Me.tabPageOutput.PerformLayout()
        Me.tabPageOptionalOut.ResumeLayout(False)
        Me.tabPageOptionalOut.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.tabOptionalSettings.ResumeLayout(False)
        Me.tabPageSpatial.ResumeLayout(False)
        Me.tabPageSpatial.PerformLayout()
        Me.tabPageTopographic.ResumeLayout(False)
        Me.tabPageTopographic.PerformLayout()
        Me.tabPageRadiation.ResumeLayout(False)
        Me.tabPageRadiation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboInFeatureOption As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboTimeConfig As System.Windows.Forms.ComboBox
    Friend WithEvents grpBoxDay As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDayEndTime As System.Windows.Forms.TextBox
    Friend WithEvents txtDayStartTime As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grpBoxMonth As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpMonthEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpMonthStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents grpBoxYear As System.Windows.Forms.GroupBox
    Friend WithEvents txtYearHourInt As System.Windows.Forms.TextBox
    Friend WithEvents txtYearDayInt As System.Windows.Forms.TextBox
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDayHourInt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMonthHourInt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMonthDayInt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnInFeatureOpen As System.Windows.Forms.Button
    Friend WithEvents cboInFeature As System.Windows.Forms.ComboBox
    Friend WithEvents cboInDEMType As System.Windows.Forms.ComboBox
    Friend WithEvents btnInDEMOpen As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents grpBoxInput As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cb3DSurface As System.Windows.Forms.CheckBox
    Friend WithEvents cb3DPolygon As System.Windows.Forms.CheckBox
    Friend WithEvents cb2DLine As System.Windows.Forms.CheckBox
    Friend WithEvents cb3DPoint As System.Windows.Forms.CheckBox
    Friend WithEvents txt3DSurfacePath As System.Windows.Forms.TextBox
    Friend WithEvents txt3DPolygonPath As System.Windows.Forms.TextBox
    Friend WithEvents txt2DLinePath As System.Windows.Forms.TextBox
    Friend WithEvents txt3DPointPath As System.Windows.Forms.TextBox
    Friend WithEvents btnSave3DSurface As System.Windows.Forms.Button
    Friend WithEvents btnSave3DPolygon As System.Windows.Forms.Button
    Friend WithEvents btnSave2DLine As System.Windows.Forms.Button
    Friend WithEvents btnSave3Dpoint As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents RTBHelpBox As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSaveDirectDuration As System.Windows.Forms.Button
    Friend WithEvents txtDirectDurationPath As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents btnSaveDiffuseRadiation As System.Windows.Forms.Button
    Friend WithEvents txtDiffuseRadiationPath As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents btnSaveDirectRadiation As System.Windows.Forms.Button
    Friend WithEvents txtDirectRadiationPath As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tabOutputFeature As System.Windows.Forms.TabControl
    Friend WithEvents tabPageOutput As System.Windows.Forms.TabPage
    Friend WithEvents tabPageOptionalOut As System.Windows.Forms.TabPage
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cboInDEM As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboHeight As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblOptionalSettings As System.Windows.Forms.Label
    Friend WithEvents tabOptionalSettings As System.Windows.Forms.TabControl
    Friend WithEvents tabPageSpatial As System.Windows.Forms.TabPage
    Friend WithEvents txtPointResolution As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtHeightOffset As System.Windows.Forms.TextBox
    Friend WithEvents txtSkySize As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents tabPageTopographic As System.Windows.Forms.TabPage
    Friend WithEvents txtDirection As System.Windows.Forms.TextBox
    Friend WithEvents txtZfactor As System.Windows.Forms.TextBox
    Friend WithEvents cboSlopeAspect As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents tabPageRadiation As System.Windows.Forms.TabPage
    Friend WithEvents txtTransmitivity As System.Windows.Forms.TextBox
    Friend WithEvents txtAzimuthDivision As System.Windows.Forms.TextBox
    Friend WithEvents txtDiffuseProportion As System.Windows.Forms.TextBox
    Friend WithEvents txtZenithDivision As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cboDiffuseModel As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
