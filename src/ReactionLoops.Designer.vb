<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReactionLoops
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReactionLoops))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SafetyOutputRate = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.StandardLogicTime = New System.Windows.Forms.Label()
        Me.Warning = New System.Windows.Forms.Label()
        Me.WatchdogTime = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OutputRate = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SafetyTaskRate = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FaultDelay = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ModuleDelay = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DelayText = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PointDelay = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.OutNormalDelay = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.OutFaultDelay = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.OptimizeButton = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.LabelCell1_2 = New System.Windows.Forms.Label()
        Me.LabelCell1_3 = New System.Windows.Forms.Label()
        Me.LabelCell1_4 = New System.Windows.Forms.Label()
        Me.LabelCell1_5 = New System.Windows.Forms.Label()
        Me.LabelCell1_6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RPI1 = New System.Windows.Forms.Label()
        Me.RPI2 = New System.Windows.Forms.Label()
        Me.RPI3 = New System.Windows.Forms.Label()
        Me.RPI4 = New System.Windows.Forms.Label()
        Me.RPI5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NoFault1 = New System.Windows.Forms.Label()
        Me.NoFault2 = New System.Windows.Forms.Label()
        Me.NoFault3 = New System.Windows.Forms.Label()
        Me.NoFault4 = New System.Windows.Forms.Label()
        Me.NoFault5 = New System.Windows.Forms.Label()
        Me.SglFault1 = New System.Windows.Forms.Label()
        Me.SglFault2 = New System.Windows.Forms.Label()
        Me.SglFault3 = New System.Windows.Forms.Label()
        Me.SglFault4 = New System.Windows.Forms.Label()
        Me.SglFault5 = New System.Windows.Forms.Label()
        Me.MFault1 = New System.Windows.Forms.Label()
        Me.MFault2 = New System.Windows.Forms.Label()
        Me.MFault3 = New System.Windows.Forms.Label()
        Me.MFault4 = New System.Windows.Forms.Label()
        Me.MFault5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ReturnButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.HelpBtn = New System.Windows.Forms.Button()
        Me.ControllerSettingBtn = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.TabPage5.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage1.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.TabPage4.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.SuspendLayout
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TabControl1.Location = New System.Drawing.Point(24, 21)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Multiline = true
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = true
        Me.TabControl1.Size = New System.Drawing.Size(678, 465)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.SafetyOutputRate)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(670, 437)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Safety Task/Output Update Rate"
        Me.TabPage2.ToolTipText = "Step 1: Start here"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.Location = New System.Drawing.Point(34, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(532, 34)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Consider the application response time needed.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the rate the" & _ 
            " Safety Task will run, and the rate safety  outputs will be updated"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(34, 125)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(175, 17)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Safety Task Period (in ms)"
        '
        'SafetyOutputRate
        '
        Me.SafetyOutputRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SafetyOutputRate.Location = New System.Drawing.Point(245, 119)
        Me.SafetyOutputRate.Name = "SafetyOutputRate"
        Me.SafetyOutputRate.Size = New System.Drawing.Size(100, 23)
        Me.SafetyOutputRate.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.Location = New System.Drawing.Point(33, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(547, 20)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Enter the Safety Task Period / Safety Outputs update rate for the application"
        '
        'TabPage5
        '
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.StandardLogicTime)
        Me.TabPage5.Controls.Add(Me.Warning)
        Me.TabPage5.Controls.Add(Me.WatchdogTime)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.OutputRate)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.SafetyTaskRate)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Size = New System.Drawing.Size(670, 437)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Controller Settings"
        Me.TabPage5.ToolTipText = "Step 2"
        Me.TabPage5.UseVisualStyleBackColor = true
        '
        'StandardLogicTime
        '
        Me.StandardLogicTime.AutoSize = true
        Me.StandardLogicTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.StandardLogicTime.Location = New System.Drawing.Point(334, 401)
        Me.StandardLogicTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.StandardLogicTime.Name = "StandardLogicTime"
        Me.StandardLogicTime.Size = New System.Drawing.Size(131, 17)
        Me.StandardLogicTime.TabIndex = 31
        Me.StandardLogicTime.Text = "StandardLogicTime"
        '
        'Warning
        '
        Me.Warning.AutoSize = true
        Me.Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Warning.Location = New System.Drawing.Point(465, 329)
        Me.Warning.Name = "Warning"
        Me.Warning.Size = New System.Drawing.Size(170, 39)
        Me.Warning.TabIndex = 30
        Me.Warning.Text = "Set your Execution Time"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"so the Watchdog time is le"& _ 
            "ss"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"than the Safety Task Period"
        Me.Warning.Visible = false
        '
        'WatchdogTime
        '
        Me.WatchdogTime.AutoSize = true
        Me.WatchdogTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.WatchdogTime.Location = New System.Drawing.Point(334, 368)
        Me.WatchdogTime.Name = "WatchdogTime"
        Me.WatchdogTime.Size = New System.Drawing.Size(103, 17)
        Me.WatchdogTime.TabIndex = 28
        Me.WatchdogTime.Text = "WatchdogTime"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label18.Location = New System.Drawing.Point(28, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(270, 17)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Suggested Safety Watchdog Time (in ms)"
        '
        'OutputRate
        '
        Me.OutputRate.AutoSize = true
        Me.OutputRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OutputRate.Location = New System.Drawing.Point(334, 300)
        Me.OutputRate.Name = "OutputRate"
        Me.OutputRate.Size = New System.Drawing.Size(91, 17)
        Me.OutputRate.TabIndex = 26
        Me.OutputRate.Text = "OutputRate"
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(28, 300)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(289, 17)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "The Safety Task Period (in ms) entered was:"
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.Location = New System.Drawing.Point(28, 401)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(268, 17)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Time Available for Standard Logic (in ms)"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(615, 51)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = resources.GetString("Label21.Text")
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(28, 336)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(228, 17)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Safety Logic Execution time (in ms)"
        '
        'SafetyTaskRate
        '
        Me.SafetyTaskRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SafetyTaskRate.Location = New System.Drawing.Point(337, 329)
        Me.SafetyTaskRate.Name = "SafetyTaskRate"
        Me.SafetyTaskRate.Size = New System.Drawing.Size(100, 23)
        Me.SafetyTaskRate.TabIndex = 20
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(611, 20)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "Estimate how much time is needed to scan safety logic (all logic within the safet"& _ 
            "y task)"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.TimeLine
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"),System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(28, 108)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(466, 175)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = false
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.FaultDelay)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ModuleDelay)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DelayText)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.ImeMode = System.Windows.Forms.ImeMode.On
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(670, 437)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Input Module Delays"
        Me.TabPage1.ToolTipText = "Optional Step: Change default delays when needed"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'FaultDelay
        '
        Me.FaultDelay.Location = New System.Drawing.Point(291, 140)
        Me.FaultDelay.Name = "FaultDelay"
        Me.FaultDelay.Size = New System.Drawing.Size(100, 23)
        Me.FaultDelay.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(45, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Input Module Fault Delay (max in ms)"
        '
        'ModuleDelay
        '
        Me.ModuleDelay.Location = New System.Drawing.Point(291, 108)
        Me.ModuleDelay.Name = "ModuleDelay"
        Me.ModuleDelay.Size = New System.Drawing.Size(100, 23)
        Me.ModuleDelay.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(45, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Input Module Delay (max in ms)"
        '
        'DelayText
        '
        Me.DelayText.AutoSize = true
        Me.DelayText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DelayText.Location = New System.Drawing.Point(45, 36)
        Me.DelayText.Name = "DelayText"
        Me.DelayText.Size = New System.Drawing.Size(552, 48)
        Me.DelayText.TabIndex = 16
        Me.DelayText.Text = resources.GetString("DelayText.Text")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PointDelay)
        Me.Panel1.Location = New System.Drawing.Point(38, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(450, 117)
        Me.Panel1.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(177, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Input Filter Delay (max in ms)"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(401, 48)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "From Module Properties in RSLogix 5000, Input Configuration Tab:"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"For an"& _ 
            "y input used, select worst case  On-> Off (ms) +  for any input, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"use w"& _ 
            "orst case Discrepancy Time (ms)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PointDelay
        '
        Me.PointDelay.Location = New System.Drawing.Point(253, 81)
        Me.PointDelay.Name = "PointDelay"
        Me.PointDelay.Size = New System.Drawing.Size(100, 23)
        Me.PointDelay.TabIndex = 11
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.OutNormalDelay)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.OutFaultDelay)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(670, 437)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Output Module Delays"
        Me.TabPage3.ToolTipText = "Optiional Step: Change defauts when needed"
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'OutNormalDelay
        '
        Me.OutNormalDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OutNormalDelay.Location = New System.Drawing.Point(237, 171)
        Me.OutNormalDelay.Name = "OutNormalDelay"
        Me.OutNormalDelay.Size = New System.Drawing.Size(100, 23)
        Me.OutNormalDelay.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 16)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Output Module Delay (Normal)"
        '
        'OutFaultDelay
        '
        Me.OutFaultDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OutFaultDelay.Location = New System.Drawing.Point(237, 214)
        Me.OutFaultDelay.Name = "OutFaultDelay"
        Me.OutFaultDelay.Size = New System.Drawing.Size(100, 23)
        Me.OutFaultDelay.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 16)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Output Module Delay (Fault)"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(30, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(561, 112)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.OptimizeButton)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(670, 437)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Reaction Times"
        Me.TabPage4.ToolTipText = "Vew estimated reaction time Results"
        Me.TabPage4.UseVisualStyleBackColor = true
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.Location = New System.Drawing.Point(22, 304)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(367, 68)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = resources.GetString("Label24.Text")
        '
        'OptimizeButton
        '
        Me.OptimizeButton.Location = New System.Drawing.Point(441, 304)
        Me.OptimizeButton.Name = "OptimizeButton"
        Me.OptimizeButton.Size = New System.Drawing.Size(116, 51)
        Me.OptimizeButton.TabIndex = 27
        Me.OptimizeButton.Text = "Optimize Reaction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Times"
        Me.OptimizeButton.UseVisualStyleBackColor = true
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(340, 32)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Click ""Next"" to see how many nodes you can place on a "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"DeviceNet subnet fo"& _ 
            "r each of the suggested RPIs."
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = true
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.NoFault1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NoFault2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NoFault3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NoFault4, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NoFault5, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SglFault1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SglFault2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SglFault3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SglFault4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SglFault5, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MFault1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MFault2, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MFault3, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MFault4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MFault5, 5, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(25, 102)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(586, 172)
        Me.TableLayoutPanel1.TabIndex = 25
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = true
        Me.Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1_1.Location = New System.Drawing.Point(5, 2)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(125, 16)
        Me.Label1_1.TabIndex = 0
        Me.Label1_1.Text = "Data Parameters"
        '
        'LabelCell1_2
        '
        Me.LabelCell1_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_2.AutoSize = true
        Me.LabelCell1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCell1_2.Location = New System.Drawing.Point(183, 2)
        Me.LabelCell1_2.Name = "LabelCell1_2"
        Me.LabelCell1_2.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_2.TabIndex = 1
        Me.LabelCell1_2.Text = "Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set 1"
        Me.LabelCell1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_3
        '
        Me.LabelCell1_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_3.AutoSize = true
        Me.LabelCell1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCell1_3.Location = New System.Drawing.Point(265, 2)
        Me.LabelCell1_3.Name = "LabelCell1_3"
        Me.LabelCell1_3.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_3.TabIndex = 2
        Me.LabelCell1_3.Text = "Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set 2"
        Me.LabelCell1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_4
        '
        Me.LabelCell1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_4.AutoSize = true
        Me.LabelCell1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCell1_4.Location = New System.Drawing.Point(347, 2)
        Me.LabelCell1_4.Name = "LabelCell1_4"
        Me.LabelCell1_4.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_4.TabIndex = 3
        Me.LabelCell1_4.Text = "Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set 3"
        Me.LabelCell1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_5
        '
        Me.LabelCell1_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_5.AutoSize = true
        Me.LabelCell1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCell1_5.Location = New System.Drawing.Point(429, 2)
        Me.LabelCell1_5.Name = "LabelCell1_5"
        Me.LabelCell1_5.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_5.TabIndex = 4
        Me.LabelCell1_5.Text = "Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set 4"
        Me.LabelCell1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_6
        '
        Me.LabelCell1_6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_6.AutoSize = true
        Me.LabelCell1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelCell1_6.Location = New System.Drawing.Point(511, 2)
        Me.LabelCell1_6.Name = "LabelCell1_6"
        Me.LabelCell1_6.Size = New System.Drawing.Size(70, 32)
        Me.LabelCell1_6.TabIndex = 5
        Me.LabelCell1_6.Text = "Reaction"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Set 5"
        Me.LabelCell1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 36)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 32)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Suggested "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RPI Value (in ms)"
        '
        'RPI1
        '
        Me.RPI1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RPI1.AutoSize = true
        Me.RPI1.BackColor = System.Drawing.SystemColors.Info
        Me.RPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RPI1.Location = New System.Drawing.Point(183, 36)
        Me.RPI1.Name = "RPI1"
        Me.RPI1.Size = New System.Drawing.Size(74, 32)
        Me.RPI1.TabIndex = 7
        Me.RPI1.Text = "RPI1"
        Me.RPI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI2
        '
        Me.RPI2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RPI2.AutoSize = true
        Me.RPI2.BackColor = System.Drawing.SystemColors.Info
        Me.RPI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RPI2.Location = New System.Drawing.Point(265, 36)
        Me.RPI2.Name = "RPI2"
        Me.RPI2.Size = New System.Drawing.Size(74, 32)
        Me.RPI2.TabIndex = 8
        Me.RPI2.Text = "RPI2"
        Me.RPI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI3
        '
        Me.RPI3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RPI3.AutoSize = true
        Me.RPI3.BackColor = System.Drawing.SystemColors.Info
        Me.RPI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RPI3.Location = New System.Drawing.Point(347, 36)
        Me.RPI3.Name = "RPI3"
        Me.RPI3.Size = New System.Drawing.Size(74, 32)
        Me.RPI3.TabIndex = 9
        Me.RPI3.Text = "RPI3"
        Me.RPI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI4
        '
        Me.RPI4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RPI4.AutoSize = true
        Me.RPI4.BackColor = System.Drawing.SystemColors.Info
        Me.RPI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RPI4.Location = New System.Drawing.Point(429, 36)
        Me.RPI4.Name = "RPI4"
        Me.RPI4.Size = New System.Drawing.Size(74, 32)
        Me.RPI4.TabIndex = 10
        Me.RPI4.Text = "RPI4"
        Me.RPI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI5
        '
        Me.RPI5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RPI5.AutoSize = true
        Me.RPI5.BackColor = System.Drawing.SystemColors.Info
        Me.RPI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RPI5.Location = New System.Drawing.Point(511, 36)
        Me.RPI5.Name = "RPI5"
        Me.RPI5.Size = New System.Drawing.Size(70, 32)
        Me.RPI5.TabIndex = 11
        Me.RPI5.Text = "RPI5"
        Me.RPI5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 32)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "No Fault Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time (in ms)"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 32)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Single Fault Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time (in ms)"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 32)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Multiple Fault Reaction "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Time (in ms)"
        '
        'NoFault1
        '
        Me.NoFault1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.NoFault1.AutoSize = true
        Me.NoFault1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NoFault1.Location = New System.Drawing.Point(183, 70)
        Me.NoFault1.Name = "NoFault1"
        Me.NoFault1.Size = New System.Drawing.Size(74, 32)
        Me.NoFault1.TabIndex = 15
        Me.NoFault1.Text = "Label5"
        Me.NoFault1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFault2
        '
        Me.NoFault2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.NoFault2.AutoSize = true
        Me.NoFault2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NoFault2.Location = New System.Drawing.Point(265, 70)
        Me.NoFault2.Name = "NoFault2"
        Me.NoFault2.Size = New System.Drawing.Size(74, 32)
        Me.NoFault2.TabIndex = 16
        Me.NoFault2.Text = "Label6"
        Me.NoFault2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFault3
        '
        Me.NoFault3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.NoFault3.AutoSize = true
        Me.NoFault3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NoFault3.Location = New System.Drawing.Point(347, 70)
        Me.NoFault3.Name = "NoFault3"
        Me.NoFault3.Size = New System.Drawing.Size(74, 32)
        Me.NoFault3.TabIndex = 17
        Me.NoFault3.Text = "Label13"
        Me.NoFault3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFault4
        '
        Me.NoFault4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.NoFault4.AutoSize = true
        Me.NoFault4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NoFault4.Location = New System.Drawing.Point(429, 70)
        Me.NoFault4.Name = "NoFault4"
        Me.NoFault4.Size = New System.Drawing.Size(74, 32)
        Me.NoFault4.TabIndex = 18
        Me.NoFault4.Text = "Label14"
        Me.NoFault4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFault5
        '
        Me.NoFault5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.NoFault5.AutoSize = true
        Me.NoFault5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NoFault5.Location = New System.Drawing.Point(511, 70)
        Me.NoFault5.Name = "NoFault5"
        Me.NoFault5.Size = New System.Drawing.Size(70, 32)
        Me.NoFault5.TabIndex = 19
        Me.NoFault5.Text = "Label15"
        Me.NoFault5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SglFault1
        '
        Me.SglFault1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SglFault1.AutoSize = true
        Me.SglFault1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SglFault1.Location = New System.Drawing.Point(183, 104)
        Me.SglFault1.Name = "SglFault1"
        Me.SglFault1.Size = New System.Drawing.Size(74, 32)
        Me.SglFault1.TabIndex = 20
        Me.SglFault1.Text = "Label16"
        Me.SglFault1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SglFault2
        '
        Me.SglFault2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SglFault2.AutoSize = true
        Me.SglFault2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SglFault2.Location = New System.Drawing.Point(265, 104)
        Me.SglFault2.Name = "SglFault2"
        Me.SglFault2.Size = New System.Drawing.Size(74, 32)
        Me.SglFault2.TabIndex = 21
        Me.SglFault2.Text = "Label17"
        Me.SglFault2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SglFault3
        '
        Me.SglFault3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SglFault3.AutoSize = true
        Me.SglFault3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SglFault3.Location = New System.Drawing.Point(347, 104)
        Me.SglFault3.Name = "SglFault3"
        Me.SglFault3.Size = New System.Drawing.Size(74, 32)
        Me.SglFault3.TabIndex = 22
        Me.SglFault3.Text = "Label18"
        Me.SglFault3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SglFault4
        '
        Me.SglFault4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SglFault4.AutoSize = true
        Me.SglFault4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SglFault4.Location = New System.Drawing.Point(429, 104)
        Me.SglFault4.Name = "SglFault4"
        Me.SglFault4.Size = New System.Drawing.Size(74, 32)
        Me.SglFault4.TabIndex = 23
        Me.SglFault4.Text = "Label19"
        Me.SglFault4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SglFault5
        '
        Me.SglFault5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SglFault5.AutoSize = true
        Me.SglFault5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SglFault5.Location = New System.Drawing.Point(511, 104)
        Me.SglFault5.Name = "SglFault5"
        Me.SglFault5.Size = New System.Drawing.Size(70, 32)
        Me.SglFault5.TabIndex = 24
        Me.SglFault5.Text = "Label20"
        Me.SglFault5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFault1
        '
        Me.MFault1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MFault1.AutoSize = true
        Me.MFault1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MFault1.Location = New System.Drawing.Point(183, 138)
        Me.MFault1.Name = "MFault1"
        Me.MFault1.Size = New System.Drawing.Size(74, 32)
        Me.MFault1.TabIndex = 25
        Me.MFault1.Text = "Label21"
        Me.MFault1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFault2
        '
        Me.MFault2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MFault2.AutoSize = true
        Me.MFault2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MFault2.Location = New System.Drawing.Point(265, 138)
        Me.MFault2.Name = "MFault2"
        Me.MFault2.Size = New System.Drawing.Size(74, 32)
        Me.MFault2.TabIndex = 26
        Me.MFault2.Text = "Label22"
        Me.MFault2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFault3
        '
        Me.MFault3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MFault3.AutoSize = true
        Me.MFault3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MFault3.Location = New System.Drawing.Point(347, 138)
        Me.MFault3.Name = "MFault3"
        Me.MFault3.Size = New System.Drawing.Size(74, 32)
        Me.MFault3.TabIndex = 27
        Me.MFault3.Text = "Label23"
        Me.MFault3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFault4
        '
        Me.MFault4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MFault4.AutoSize = true
        Me.MFault4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MFault4.Location = New System.Drawing.Point(429, 138)
        Me.MFault4.Name = "MFault4"
        Me.MFault4.Size = New System.Drawing.Size(74, 32)
        Me.MFault4.TabIndex = 28
        Me.MFault4.Text = "Label24"
        Me.MFault4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MFault5
        '
        Me.MFault5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MFault5.AutoSize = true
        Me.MFault5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.MFault5.Location = New System.Drawing.Point(511, 138)
        Me.MFault5.Name = "MFault5"
        Me.MFault5.Size = New System.Drawing.Size(70, 32)
        Me.MFault5.TabIndex = 29
        Me.MFault5.Text = "Label25"
        Me.MFault5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(587, 48)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'ReturnButton
        '
        Me.ReturnButton.Location = New System.Drawing.Point(275, 505)
        Me.ReturnButton.Name = "ReturnButton"
        Me.ReturnButton.Size = New System.Drawing.Size(89, 23)
        Me.ReturnButton.TabIndex = 18
        Me.ReturnButton.Text = "Close Wizard"
        Me.ReturnButton.UseVisualStyleBackColor = true
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(624, 504)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(75, 23)
        Me.NextButton.TabIndex = 16
        Me.NextButton.Text = "Next"
        Me.NextButton.UseVisualStyleBackColor = true
        '
        'HelpBtn
        '
        Me.HelpBtn.Location = New System.Drawing.Point(27, 505)
        Me.HelpBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(148, 22)
        Me.HelpBtn.TabIndex = 19
        Me.HelpBtn.Text = "What's Reaction Time?"
        Me.HelpBtn.UseVisualStyleBackColor = true
        '
        'ControllerSettingBtn
        '
        Me.ControllerSettingBtn.Location = New System.Drawing.Point(431, 505)
        Me.ControllerSettingBtn.Name = "ControllerSettingBtn"
        Me.ControllerSettingBtn.Size = New System.Drawing.Size(155, 22)
        Me.ControllerSettingBtn.TabIndex = 36
        Me.ControllerSettingBtn.Text = "Review Controller Settings"
        Me.ControllerSettingBtn.UseVisualStyleBackColor = true
        '
        'ReactionLoops
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = true
        Me.ClientSize = New System.Drawing.Size(749, 537)
        Me.Controls.Add(Me.ControllerSettingBtn)
        Me.Controls.Add(Me.HelpBtn)
        Me.Controls.Add(Me.ReturnButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "ReactionLoops"
        Me.Text = "Reaction Time Calculator"
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        Me.TabPage5.ResumeLayout(false)
        Me.TabPage5.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage4.PerformLayout
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ReturnButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents FaultDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ModuleDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DelayText As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PointDelay As System.Windows.Forms.TextBox
    Friend WithEvents OutNormalDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OutFaultDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents OptimizeButton As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_2 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_3 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_4 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_5 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RPI1 As System.Windows.Forms.Label
    Friend WithEvents RPI2 As System.Windows.Forms.Label
    Friend WithEvents RPI3 As System.Windows.Forms.Label
    Friend WithEvents RPI4 As System.Windows.Forms.Label
    Friend WithEvents RPI5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents NoFault1 As System.Windows.Forms.Label
    Friend WithEvents NoFault2 As System.Windows.Forms.Label
    Friend WithEvents NoFault3 As System.Windows.Forms.Label
    Friend WithEvents NoFault4 As System.Windows.Forms.Label
    Friend WithEvents NoFault5 As System.Windows.Forms.Label
    Friend WithEvents SglFault1 As System.Windows.Forms.Label
    Friend WithEvents SglFault2 As System.Windows.Forms.Label
    Friend WithEvents SglFault3 As System.Windows.Forms.Label
    Friend WithEvents SglFault4 As System.Windows.Forms.Label
    Friend WithEvents SglFault5 As System.Windows.Forms.Label
    Friend WithEvents MFault1 As System.Windows.Forms.Label
    Friend WithEvents MFault2 As System.Windows.Forms.Label
    Friend WithEvents MFault3 As System.Windows.Forms.Label
    Friend WithEvents MFault4 As System.Windows.Forms.Label
    Friend WithEvents MFault5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SafetyOutputRate As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Warning As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WatchdogTime As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents OutputRate As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents SafetyTaskRate As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents HelpBtn As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents StandardLogicTime As System.Windows.Forms.Label
    Friend WithEvents ControllerSettingBtn As System.Windows.Forms.Button
End Class
