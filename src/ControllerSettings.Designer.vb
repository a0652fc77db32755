<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControllerSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControllerSettings))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MultiFaultTime = New System.Windows.Forms.Label()
        Me.SingleFaultTime = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NoFaultTime = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RPI5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RPI4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RPI3RadioButton = New System.Windows.Forms.RadioButton()
        Me.RPI2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RPI1RadioButton = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.InputFilterTime = New System.Windows.Forms.Label()
        Me.InputRPI = New System.Windows.Forms.Label()
        Me.SafetyTaskPeriod = New System.Windows.Forms.Label()
        Me.SafetyTaskWatchdog = New System.Windows.Forms.Label()
        Me.InputCnxnTOMult = New System.Windows.Forms.Label()
        Me.InputNetDlyMult = New System.Windows.Forms.Label()
        Me.OutCnxnTOMult = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OutputNetwrkDlyMult = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(31, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 596)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.MultiFaultTime, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SingleFaultTime, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.NoFaultTime, 0, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(27, 160)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(805, 46)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'MultiFaultTime
        '
        Me.MultiFaultTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MultiFaultTime.AutoSize = True
        Me.MultiFaultTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiFaultTime.Location = New System.Drawing.Point(539, 19)
        Me.MultiFaultTime.Name = "MultiFaultTime"
        Me.MultiFaultTime.Size = New System.Drawing.Size(261, 25)
        Me.MultiFaultTime.TabIndex = 5
        Me.MultiFaultTime.Text = "MultiFault"
        Me.MultiFaultTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SingleFaultTime
        '
        Me.SingleFaultTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SingleFaultTime.AutoSize = True
        Me.SingleFaultTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleFaultTime.Location = New System.Drawing.Point(272, 19)
        Me.SingleFaultTime.Name = "SingleFaultTime"
        Me.SingleFaultTime.Size = New System.Drawing.Size(259, 25)
        Me.SingleFaultTime.TabIndex = 4
        Me.SingleFaultTime.Text = "SingleFault"
        Me.SingleFaultTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(259, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "No Fault Reaction Time"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(272, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(259, 15)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Single Fault Reaction Time"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(539, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(261, 15)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Multiple Fault Reaction Time"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoFaultTime
        '
        Me.NoFaultTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoFaultTime.AutoSize = True
        Me.NoFaultTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoFaultTime.Location = New System.Drawing.Point(5, 19)
        Me.NoFaultTime.Name = "NoFaultTime"
        Me.NoFaultTime.Size = New System.Drawing.Size(259, 25)
        Me.NoFaultTime.TabIndex = 3
        Me.NoFaultTime.Text = "NoFault"
        Me.NoFaultTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.RPI5RadioButton)
        Me.Panel2.Controls.Add(Me.RPI4RadioButton)
        Me.Panel2.Controls.Add(Me.RPI3RadioButton)
        Me.Panel2.Controls.Add(Me.RPI2RadioButton)
        Me.Panel2.Controls.Add(Me.RPI1RadioButton)
        Me.Panel2.Location = New System.Drawing.Point(136, 105)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(607, 49)
        Me.Panel2.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(224, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(134, 18)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Input RPI (in ms)"
        '
        'RPI5RadioButton
        '
        Me.RPI5RadioButton.AutoSize = True
        Me.RPI5RadioButton.Location = New System.Drawing.Point(511, 27)
        Me.RPI5RadioButton.Name = "RPI5RadioButton"
        Me.RPI5RadioButton.Size = New System.Drawing.Size(79, 17)
        Me.RPI5RadioButton.TabIndex = 4
        Me.RPI5RadioButton.TabStop = True
        Me.RPI5RadioButton.Text = "Input RPI 5"
        Me.RPI5RadioButton.UseVisualStyleBackColor = True
        '
        'RPI4RadioButton
        '
        Me.RPI4RadioButton.AutoSize = True
        Me.RPI4RadioButton.Location = New System.Drawing.Point(388, 27)
        Me.RPI4RadioButton.Name = "RPI4RadioButton"
        Me.RPI4RadioButton.Size = New System.Drawing.Size(79, 17)
        Me.RPI4RadioButton.TabIndex = 3
        Me.RPI4RadioButton.TabStop = True
        Me.RPI4RadioButton.Text = "Input RPI 4"
        Me.RPI4RadioButton.UseVisualStyleBackColor = True
        '
        'RPI3RadioButton
        '
        Me.RPI3RadioButton.AutoSize = True
        Me.RPI3RadioButton.Location = New System.Drawing.Point(260, 27)
        Me.RPI3RadioButton.Name = "RPI3RadioButton"
        Me.RPI3RadioButton.Size = New System.Drawing.Size(79, 17)
        Me.RPI3RadioButton.TabIndex = 2
        Me.RPI3RadioButton.TabStop = True
        Me.RPI3RadioButton.Text = "Input RPI 3"
        Me.RPI3RadioButton.UseVisualStyleBackColor = True
        '
        'RPI2RadioButton
        '
        Me.RPI2RadioButton.AutoSize = True
        Me.RPI2RadioButton.Location = New System.Drawing.Point(130, 27)
        Me.RPI2RadioButton.Name = "RPI2RadioButton"
        Me.RPI2RadioButton.Size = New System.Drawing.Size(79, 17)
        Me.RPI2RadioButton.TabIndex = 1
        Me.RPI2RadioButton.TabStop = True
        Me.RPI2RadioButton.Text = "Input RPI 2"
        Me.RPI2RadioButton.UseVisualStyleBackColor = True
        '
        'RPI1RadioButton
        '
        Me.RPI1RadioButton.AutoSize = True
        Me.RPI1RadioButton.Location = New System.Drawing.Point(8, 27)
        Me.RPI1RadioButton.Name = "RPI1RadioButton"
        Me.RPI1RadioButton.Size = New System.Drawing.Size(79, 17)
        Me.RPI1RadioButton.TabIndex = 0
        Me.RPI1RadioButton.TabStop = True
        Me.RPI1RadioButton.Text = "Input RPI 1"
        Me.RPI1RadioButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.75108!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.16309!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.08583!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.InputFilterTime, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.InputRPI, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.SafetyTaskPeriod, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SafetyTaskWatchdog, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.InputCnxnTOMult, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.InputNetDlyMult, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.OutCnxnTOMult, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.OutputNetwrkDlyMult, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 8)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(27, 224)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(806, 339)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(212, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 40)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Parameter Value"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(199, 40)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Controller Setting"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(327, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(474, 40)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Path to Parameter in Controller"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(327, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(411, 48)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Go to Module Properties - Input Configuration Tab - Input Delay Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter On" & _
            "->Off Delay " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter Off->On Delay "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(327, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(417, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Go to I/O module Properties - Safety Tab - Requested Packet Interval"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(327, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(346, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Go to Safety Task Properties - Configuration Tab - Period"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(327, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(368, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Go to Safety Task Properties - Configuration Tab - Watchdog"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(399, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Go to I/O module Properties - Safety Tab - Advanced Button - Input"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(327, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(402, 16)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Go to I/O module Properties - Safety Tab - Advanced Button  - Input"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(327, 265)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(409, 16)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Go to I/O module Properties - Safety Tab - Advanced Button - Output"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InputFilterTime
        '
        Me.InputFilterTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputFilterTime.AutoSize = True
        Me.InputFilterTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputFilterTime.Location = New System.Drawing.Point(212, 44)
        Me.InputFilterTime.Name = "InputFilterTime"
        Me.InputFilterTime.Size = New System.Drawing.Size(107, 48)
        Me.InputFilterTime.TabIndex = 1
        Me.InputFilterTime.Text = "IFT"
        Me.InputFilterTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputRPI
        '
        Me.InputRPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputRPI.AutoSize = True
        Me.InputRPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputRPI.Location = New System.Drawing.Point(212, 94)
        Me.InputRPI.Name = "InputRPI"
        Me.InputRPI.Size = New System.Drawing.Size(107, 25)
        Me.InputRPI.TabIndex = 3
        Me.InputRPI.Text = "Input RPI"
        Me.InputRPI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SafetyTaskPeriod
        '
        Me.SafetyTaskPeriod.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SafetyTaskPeriod.AutoSize = True
        Me.SafetyTaskPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyTaskPeriod.Location = New System.Drawing.Point(212, 121)
        Me.SafetyTaskPeriod.Name = "SafetyTaskPeriod"
        Me.SafetyTaskPeriod.Size = New System.Drawing.Size(107, 32)
        Me.SafetyTaskPeriod.TabIndex = 5
        Me.SafetyTaskPeriod.Text = "STP"
        Me.SafetyTaskPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SafetyTaskWatchdog
        '
        Me.SafetyTaskWatchdog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SafetyTaskWatchdog.AutoSize = True
        Me.SafetyTaskWatchdog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyTaskWatchdog.Location = New System.Drawing.Point(212, 155)
        Me.SafetyTaskWatchdog.Name = "SafetyTaskWatchdog"
        Me.SafetyTaskWatchdog.Size = New System.Drawing.Size(107, 32)
        Me.SafetyTaskWatchdog.TabIndex = 7
        Me.SafetyTaskWatchdog.Text = "STW"
        Me.SafetyTaskWatchdog.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputCnxnTOMult
        '
        Me.InputCnxnTOMult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputCnxnTOMult.AutoSize = True
        Me.InputCnxnTOMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCnxnTOMult.Location = New System.Drawing.Point(212, 189)
        Me.InputCnxnTOMult.Name = "InputCnxnTOMult"
        Me.InputCnxnTOMult.Size = New System.Drawing.Size(107, 32)
        Me.InputCnxnTOMult.TabIndex = 8
        Me.InputCnxnTOMult.Text = "ICTM"
        Me.InputCnxnTOMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InputNetDlyMult
        '
        Me.InputNetDlyMult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputNetDlyMult.AutoSize = True
        Me.InputNetDlyMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputNetDlyMult.Location = New System.Drawing.Point(212, 223)
        Me.InputNetDlyMult.Name = "InputNetDlyMult"
        Me.InputNetDlyMult.Size = New System.Drawing.Size(107, 32)
        Me.InputNetDlyMult.TabIndex = 9
        Me.InputNetDlyMult.Text = "ICNDM"
        Me.InputNetDlyMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutCnxnTOMult
        '
        Me.OutCnxnTOMult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutCnxnTOMult.AutoSize = True
        Me.OutCnxnTOMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutCnxnTOMult.Location = New System.Drawing.Point(212, 257)
        Me.OutCnxnTOMult.Name = "OutCnxnTOMult"
        Me.OutCnxnTOMult.Size = New System.Drawing.Size(107, 32)
        Me.OutCnxnTOMult.TabIndex = 10
        Me.OutCnxnTOMult.Text = "OCTM"
        Me.OutCnxnTOMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(179, 32)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Selected Input Filter Time (in ms)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 16)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Selected Input RPI (in ms)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(5, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(197, 32)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Selected Safety Task Period (in ms)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 155)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(146, 32)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Selected Safety Task Watchdog Time (in ms)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(161, 32)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Input Connection Timeout Multiplier"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 223)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(197, 32)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Input Connection Network Delay Multiplier (in %)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 257)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(171, 32)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Output Connection Timeout Multiplier"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OutputNetwrkDlyMult
        '
        Me.OutputNetwrkDlyMult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputNetwrkDlyMult.AutoSize = True
        Me.OutputNetwrkDlyMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputNetwrkDlyMult.Location = New System.Drawing.Point(212, 291)
        Me.OutputNetwrkDlyMult.Name = "OutputNetwrkDlyMult"
        Me.OutputNetwrkDlyMult.Size = New System.Drawing.Size(107, 46)
        Me.OutputNetwrkDlyMult.TabIndex = 24
        Me.OutputNetwrkDlyMult.Text = "OCNDM"
        Me.OutputNetwrkDlyMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 298)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(171, 32)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Output Connection Network Delay Multiplier (in %)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(327, 306)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(409, 16)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Go to I/O module Properties - Safety Tab - Advanced Button - Output"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(754, 80)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(399, 644)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 33)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Close "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ControllerSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 688)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ControllerSettings"
        Me.Text = "ControllerSettings"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RPI5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RPI4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RPI3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RPI2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RPI1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InputFilterTime As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InputRPI As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SafetyTaskPeriod As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SafetyTaskWatchdog As System.Windows.Forms.Label
    Friend WithEvents InputCnxnTOMult As System.Windows.Forms.Label
    Friend WithEvents InputNetDlyMult As System.Windows.Forms.Label
    Friend WithEvents OutCnxnTOMult As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OutputNetwrkDlyMult As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MultiFaultTime As System.Windows.Forms.Label
    Friend WithEvents SingleFaultTime As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents NoFaultTime As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
