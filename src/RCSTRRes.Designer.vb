<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rcstrres
	Inherits DynamicsShared.UserControlBase
#Region "Windows Form Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.cboFuom = New System.Windows.Forms.ComboBox
		Me.ReactorVolumeUnitCombo = New System.Windows.Forms.ComboBox
		Me.cboMassuom = New System.Windows.Forms.ComboBox
		Me.LiquidVolumeUnitCombo = New System.Windows.Forms.ComboBox
		Me.SwelledVolumeUnitCombo = New System.Windows.Forms.ComboBox
		Me.cboQuom = New System.Windows.Forms.ComboBox
		Me.cboPuom = New System.Windows.Forms.ComboBox
		Me.cboTuom = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Label20 = New System.Windows.Forms.Label
		Me.frmMain = New System.Windows.Forms.Panel
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.frmMain.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cboFuom
		'
		Me.cboFuom.BackColor = System.Drawing.SystemColors.Control
		Me.cboFuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboFuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboFuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboFuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboFuom.Location = New System.Drawing.Point(203, 19)
		Me.cboFuom.Name = "cboFuom"
		Me.cboFuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboFuom.Size = New System.Drawing.Size(81, 22)
		Me.cboFuom.TabIndex = 8
		'
		'ReactorVolumeUnitCombo
		'
		Me.ReactorVolumeUnitCombo.BackColor = System.Drawing.SystemColors.Control
		Me.ReactorVolumeUnitCombo.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReactorVolumeUnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ReactorVolumeUnitCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ReactorVolumeUnitCombo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ReactorVolumeUnitCombo.Location = New System.Drawing.Point(203, 43)
		Me.ReactorVolumeUnitCombo.Name = "ReactorVolumeUnitCombo"
		Me.ReactorVolumeUnitCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReactorVolumeUnitCombo.Size = New System.Drawing.Size(81, 22)
		Me.ReactorVolumeUnitCombo.TabIndex = 7
		'
		'cboMassuom
		'
		Me.cboMassuom.BackColor = System.Drawing.SystemColors.Control
		Me.cboMassuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboMassuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboMassuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboMassuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboMassuom.Location = New System.Drawing.Point(203, 115)
		Me.cboMassuom.Name = "cboMassuom"
		Me.cboMassuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboMassuom.Size = New System.Drawing.Size(81, 22)
		Me.cboMassuom.TabIndex = 6
		'
		'LiquidVolumeUnitCombo
		'
		Me.LiquidVolumeUnitCombo.BackColor = System.Drawing.SystemColors.Control
		Me.LiquidVolumeUnitCombo.Cursor = System.Windows.Forms.Cursors.Default
		Me.LiquidVolumeUnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.LiquidVolumeUnitCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LiquidVolumeUnitCombo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LiquidVolumeUnitCombo.Location = New System.Drawing.Point(203, 91)
		Me.LiquidVolumeUnitCombo.Name = "LiquidVolumeUnitCombo"
		Me.LiquidVolumeUnitCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LiquidVolumeUnitCombo.Size = New System.Drawing.Size(81, 22)
		Me.LiquidVolumeUnitCombo.TabIndex = 5
		'
		'SwelledVolumeUnitCombo
		'
		Me.SwelledVolumeUnitCombo.BackColor = System.Drawing.SystemColors.Control
		Me.SwelledVolumeUnitCombo.Cursor = System.Windows.Forms.Cursors.Default
		Me.SwelledVolumeUnitCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.SwelledVolumeUnitCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SwelledVolumeUnitCombo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SwelledVolumeUnitCombo.Location = New System.Drawing.Point(203, 67)
		Me.SwelledVolumeUnitCombo.Name = "SwelledVolumeUnitCombo"
		Me.SwelledVolumeUnitCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SwelledVolumeUnitCombo.Size = New System.Drawing.Size(81, 22)
		Me.SwelledVolumeUnitCombo.TabIndex = 4
		'
		'cboQuom
		'
		Me.cboQuom.BackColor = System.Drawing.SystemColors.Control
		Me.cboQuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboQuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboQuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboQuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboQuom.Location = New System.Drawing.Point(203, 187)
		Me.cboQuom.Name = "cboQuom"
		Me.cboQuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboQuom.Size = New System.Drawing.Size(81, 22)
		Me.cboQuom.TabIndex = 3
		'
		'cboPuom
		'
		Me.cboPuom.BackColor = System.Drawing.SystemColors.Control
		Me.cboPuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboPuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboPuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboPuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboPuom.Location = New System.Drawing.Point(203, 163)
		Me.cboPuom.Name = "cboPuom"
		Me.cboPuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboPuom.Size = New System.Drawing.Size(81, 22)
		Me.cboPuom.TabIndex = 2
		'
		'cboTuom
		'
		Me.cboTuom.BackColor = System.Drawing.SystemColors.Control
		Me.cboTuom.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboTuom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboTuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cboTuom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cboTuom.Location = New System.Drawing.Point(203, 139)
		Me.cboTuom.Name = "cboTuom"
		Me.cboTuom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cboTuom.Size = New System.Drawing.Size(81, 22)
		Me.cboTuom.TabIndex = 1
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(19, 21)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(92, 15)
		Me.Label2.TabIndex = 30
		Me.Label2.Text = "Relief flow:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(117, 211)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(83, 21)
		Me.Label4.TabIndex = 29
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(19, 69)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(92, 17)
		Me.Label6.TabIndex = 28
		Me.Label6.Text = "Swelled volume:"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(117, 67)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(83, 21)
		Me.Label8.TabIndex = 26
		Me.Label8.Text = "0.12345"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(19, 237)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(92, 17)
		Me.Label10.TabIndex = 25
		Me.Label10.Text = "Quality:"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(117, 235)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(83, 23)
		Me.Label11.TabIndex = 24
		Me.Label11.Text = "0.12345"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(19, 261)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(92, 29)
		Me.Label14.TabIndex = 23
		Me.Label14.Text = "Disengagement method:"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(117, 261)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(163, 21)
		Me.Label15.TabIndex = 22
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Location = New System.Drawing.Point(117, 43)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(83, 21)
		Me.Label7.TabIndex = 27
		Me.Label7.Text = "0.12345"
		'
		'Timer1
		'
		Me.Timer1.Interval = 1000
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(117, 91)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(83, 21)
		Me.Label16.TabIndex = 21
		Me.Label16.Text = "0.12345"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(19, 93)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(75, 17)
		Me.Label17.TabIndex = 20
		Me.Label17.Text = "Liquid volume:"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(117, 163)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(83, 21)
		Me.Label18.TabIndex = 19
		Me.Label18.Text = "0.12345"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(117, 139)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(83, 21)
		Me.Label19.TabIndex = 18
		Me.Label19.Text = "0.12345"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.SystemColors.Control
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(19, 141)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(92, 17)
		Me.Label21.TabIndex = 16
		Me.Label21.Text = "Temperature:"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.SystemColors.Control
		Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(117, 187)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(83, 21)
		Me.Label22.TabIndex = 15
		Me.Label22.Text = "0.12345"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(19, 189)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(79, 17)
		Me.Label23.TabIndex = 14
		Me.Label23.Text = "Heating duty:"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(19, 213)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(92, 13)
		Me.Label32.TabIndex = 13
		Me.Label32.Text = "Phase in vent:"
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.SystemColors.Control
		Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(117, 115)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(83, 21)
		Me.Label34.TabIndex = 12
		Me.Label34.Text = "0.12345"
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.SystemColors.Control
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(19, 117)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(92, 17)
		Me.Label35.TabIndex = 11
		Me.Label35.Text = "Liquid mass:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(19, 45)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(92, 17)
		Me.Label5.TabIndex = 10
		Me.Label5.Text = "Reactor volume:"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(117, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(83, 21)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "0.12345"
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(19, 165)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(65, 17)
		Me.Label20.TabIndex = 17
		Me.Label20.Text = "Pressure:"
		'
		'frmMain
		'
		Me.frmMain.BackColor = System.Drawing.SystemColors.Control
		Me.frmMain.Controls.Add(Me.PictureBox1)
		Me.frmMain.Controls.Add(Me.cboFuom)
		Me.frmMain.Controls.Add(Me.ReactorVolumeUnitCombo)
		Me.frmMain.Controls.Add(Me.cboMassuom)
		Me.frmMain.Controls.Add(Me.LiquidVolumeUnitCombo)
		Me.frmMain.Controls.Add(Me.SwelledVolumeUnitCombo)
		Me.frmMain.Controls.Add(Me.cboQuom)
		Me.frmMain.Controls.Add(Me.cboPuom)
		Me.frmMain.Controls.Add(Me.cboTuom)
		Me.frmMain.Controls.Add(Me.Label2)
		Me.frmMain.Controls.Add(Me.Label4)
		Me.frmMain.Controls.Add(Me.Label6)
		Me.frmMain.Controls.Add(Me.Label7)
		Me.frmMain.Controls.Add(Me.Label8)
		Me.frmMain.Controls.Add(Me.Label10)
		Me.frmMain.Controls.Add(Me.Label11)
		Me.frmMain.Controls.Add(Me.Label14)
		Me.frmMain.Controls.Add(Me.Label15)
		Me.frmMain.Controls.Add(Me.Label16)
		Me.frmMain.Controls.Add(Me.Label17)
		Me.frmMain.Controls.Add(Me.Label18)
		Me.frmMain.Controls.Add(Me.Label19)
		Me.frmMain.Controls.Add(Me.Label20)
		Me.frmMain.Controls.Add(Me.Label21)
		Me.frmMain.Controls.Add(Me.Label22)
		Me.frmMain.Controls.Add(Me.Label23)
		Me.frmMain.Controls.Add(Me.Label32)
		Me.frmMain.Controls.Add(Me.Label34)
		Me.frmMain.Controls.Add(Me.Label35)
		Me.frmMain.Controls.Add(Me.Label5)
		Me.frmMain.Controls.Add(Me.Label1)
		Me.frmMain.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmMain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmMain.Location = New System.Drawing.Point(1, 3)
		Me.frmMain.MinimumSize = New System.Drawing.Size(430, 300)
		Me.frmMain.Name = "frmMain"
		Me.frmMain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmMain.Size = New System.Drawing.Size(460, 351)
		Me.frmMain.TabIndex = 2
		Me.frmMain.Text = "Reactor Results"
		'
		'PictureBox1
		'
		Me.PictureBox1.Location = New System.Drawing.Point(293, 3)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(138, 300)
		Me.PictureBox1.TabIndex = 31
		Me.PictureBox1.TabStop = False
		'
		'Rcstrres
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.frmMain)
		Me.Name = "Rcstrres"
		Me.Size = New System.Drawing.Size(464, 356)
		Me.frmMain.ResumeLayout(False)
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Public WithEvents cboFuom As System.Windows.Forms.ComboBox
    Public WithEvents ReactorVolumeUnitCombo As System.Windows.Forms.ComboBox
    Public WithEvents cboMassuom As System.Windows.Forms.ComboBox
    Public WithEvents LiquidVolumeUnitCombo As System.Windows.Forms.ComboBox
    Public WithEvents SwelledVolumeUnitCombo As System.Windows.Forms.ComboBox
    Public WithEvents cboQuom As System.Windows.Forms.ComboBox
    Public WithEvents cboPuom As System.Windows.Forms.ComboBox
    Public WithEvents cboTuom As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents frmMain As System.Windows.Forms.Panel
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
#End Region 
End Class
