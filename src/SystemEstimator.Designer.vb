<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemEstimator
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Header1 = New System.Windows.Forms.Label
        Me.Header2 = New System.Windows.Forms.Label
        Me.Header3 = New System.Windows.Forms.Label
        Me.Header4 = New System.Windows.Forms.Label
        Me.Header5 = New System.Windows.Forms.Label
        Me.Header6 = New System.Windows.Forms.Label
        Me.Header7 = New System.Windows.Forms.Label
        Me.Header8 = New System.Windows.Forms.Label
        Me.Set1 = New System.Windows.Forms.Label
        Me.RPI1 = New System.Windows.Forms.Label
        Me.MaxNSo1_125 = New System.Windows.Forms.Label
        Me.MaxNSo1_250 = New System.Windows.Forms.Label
        Me.MaxNSo1_500 = New System.Windows.Forms.Label
        Me.MaxNStd1_125 = New System.Windows.Forms.Label
        Me.MaxNStd1_250 = New System.Windows.Forms.Label
        Me.MaxNStd1_500 = New System.Windows.Forms.Label
        Me.Set2 = New System.Windows.Forms.Label
        Me.RPI2 = New System.Windows.Forms.Label
        Me.MaxNSo2_125 = New System.Windows.Forms.Label
        Me.MaxNSo2_250 = New System.Windows.Forms.Label
        Me.MaxNSo2_500 = New System.Windows.Forms.Label
        Me.MaxNStd2_125 = New System.Windows.Forms.Label
        Me.MaxNStd2_250 = New System.Windows.Forms.Label
        Me.MaxNStd2_500 = New System.Windows.Forms.Label
        Me.Set3 = New System.Windows.Forms.Label
        Me.RPI3 = New System.Windows.Forms.Label
        Me.MaxNSo3_125 = New System.Windows.Forms.Label
        Me.MaxNSo3_250 = New System.Windows.Forms.Label
        Me.MaxNSo3_500 = New System.Windows.Forms.Label
        Me.MaxNStd3_125 = New System.Windows.Forms.Label
        Me.MaxNStd3_250 = New System.Windows.Forms.Label
        Me.MaxNStd3_500 = New System.Windows.Forms.Label
        Me.Set4 = New System.Windows.Forms.Label
        Me.RPI4 = New System.Windows.Forms.Label
        Me.MaxNSo4_125 = New System.Windows.Forms.Label
        Me.MaxNSo4_250 = New System.Windows.Forms.Label
        Me.MaxNSo4_500 = New System.Windows.Forms.Label
        Me.MaxNStd4_125 = New System.Windows.Forms.Label
        Me.MaxNStd4_250 = New System.Windows.Forms.Label
        Me.MaxNStd4_500 = New System.Windows.Forms.Label
        Me.Set5 = New System.Windows.Forms.Label
        Me.RPI5 = New System.Windows.Forms.Label
        Me.MaxNSo5_125 = New System.Windows.Forms.Label
        Me.MaxNSo5_250 = New System.Windows.Forms.Label
        Me.MaxNSo5_500 = New System.Windows.Forms.Label
        Me.MaxNStd5_125 = New System.Windows.Forms.Label
        Me.MaxNStd5_250 = New System.Windows.Forms.Label
        Me.MaxNStd5_500 = New System.Windows.Forms.Label
        Me.ModuleButton = New System.Windows.Forms.Button
        Me.RatiosButton = New System.Windows.Forms.Button
        Me.EtherNetButton = New System.Windows.Forms.Button
        Me.PointBusButton = New System.Windows.Forms.Button
        Me.RemoteRackButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(760, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The most nodes that one DeviceNet subnet can take at each suggested RPI, for a subnet that carries safety only and for one that also carries standard traffic."
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.Header1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Header8, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Set1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo1_125, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo1_250, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo1_500, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd1_125, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd1_250, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd1_500, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Set2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo2_125, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo2_250, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo2_500, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd2_125, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd2_250, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd2_500, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Set3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo3_125, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo3_250, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo3_500, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd3_125, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd3_250, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd3_500, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Set4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo4_125, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo4_250, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo4_500, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd4_125, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd4_250, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd4_500, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Set5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo5_125, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo5_250, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNSo5_500, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd5_125, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd5_250, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.MaxNStd5_500, 7, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(24, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(760, 178)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Header1
        '
        Me.Header1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header1.AutoSize = True
        Me.Header1.Name = "Header1"
        Me.Header1.TabIndex = 0
        Me.Header1.Text = "Reaction Set"
        '
        'Header2
        '
        Me.Header2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header2.AutoSize = True
        Me.Header2.Name = "Header2"
        Me.Header2.TabIndex = 1
        Me.Header2.Text = "Suggested RPI (in ms)"
        '
        'Header3
        '
        Me.Header3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header3.AutoSize = True
        Me.Header3.Name = "Header3"
        Me.Header3.TabIndex = 2
        Me.Header3.Text = "Safety Only 125 kbit/s"
        '
        'Header4
        '
        Me.Header4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header4.AutoSize = True
        Me.Header4.Name = "Header4"
        Me.Header4.TabIndex = 3
        Me.Header4.Text = "Safety Only 250 kbit/s"
        '
        'Header5
        '
        Me.Header5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header5.AutoSize = True
        Me.Header5.Name = "Header5"
        Me.Header5.TabIndex = 4
        Me.Header5.Text = "Safety Only 500 kbit/s"
        '
        'Header6
        '
        Me.Header6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header6.AutoSize = True
        Me.Header6.Name = "Header6"
        Me.Header6.TabIndex = 5
        Me.Header6.Text = "Safety and Standard 125 kbit/s"
        '
        'Header7
        '
        Me.Header7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header7.AutoSize = True
        Me.Header7.Name = "Header7"
        Me.Header7.TabIndex = 6
        Me.Header7.Text = "Safety and Standard 250 kbit/s"
        '
        'Header8
        '
        Me.Header8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Header8.AutoSize = True
        Me.Header8.Name = "Header8"
        Me.Header8.TabIndex = 7
        Me.Header8.Text = "Safety and Standard 500 kbit/s"
        '
        'Set1
        '
        Me.Set1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Set1.AutoSize = True
        Me.Set1.Name = "Set1"
        Me.Set1.TabIndex = 8
        Me.Set1.Text = "Set 1"
        '
        'RPI1
        '
        Me.RPI1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI1.AutoSize = True
        Me.RPI1.Name = "RPI1"
        Me.RPI1.TabIndex = 9
        Me.RPI1.Text = "RPI1"
        '
        'MaxNSo1_125
        '
        Me.MaxNSo1_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo1_125.AutoSize = True
        Me.MaxNSo1_125.Name = "MaxNSo1_125"
        Me.MaxNSo1_125.TabIndex = 10
        Me.MaxNSo1_125.Text = "MaxNSo1_125"
        '
        'MaxNSo1_250
        '
        Me.MaxNSo1_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo1_250.AutoSize = True
        Me.MaxNSo1_250.Name = "MaxNSo1_250"
        Me.MaxNSo1_250.TabIndex = 11
        Me.MaxNSo1_250.Text = "MaxNSo1_250"
        '
        'MaxNSo1_500
        '
        Me.MaxNSo1_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo1_500.AutoSize = True
        Me.MaxNSo1_500.Name = "MaxNSo1_500"
        Me.MaxNSo1_500.TabIndex = 12
        Me.MaxNSo1_500.Text = "MaxNSo1_500"
        '
        'MaxNStd1_125
        '
        Me.MaxNStd1_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd1_125.AutoSize = True
        Me.MaxNStd1_125.Name = "MaxNStd1_125"
        Me.MaxNStd1_125.TabIndex = 13
        Me.MaxNStd1_125.Text = "MaxNStd1_125"
        '
        'MaxNStd1_250
        '
        Me.MaxNStd1_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd1_250.AutoSize = True
        Me.MaxNStd1_250.Name = "MaxNStd1_250"
        Me.MaxNStd1_250.TabIndex = 14
        Me.MaxNStd1_250.Text = "MaxNStd1_250"
        '
        'MaxNStd1_500
        '
        Me.MaxNStd1_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd1_500.AutoSize = True
        Me.MaxNStd1_500.Name = "MaxNStd1_500"
        Me.MaxNStd1_500.TabIndex = 15
        Me.MaxNStd1_500.Text = "MaxNStd1_500"
        '
        'Set2
        '
        Me.Set2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Set2.AutoSize = True
        Me.Set2.Name = "Set2"
        Me.Set2.TabIndex = 16
        Me.Set2.Text = "Set 2"
        '
        'RPI2
        '
        Me.RPI2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI2.AutoSize = True
        Me.RPI2.Name = "RPI2"
        Me.RPI2.TabIndex = 17
        Me.RPI2.Text = "RPI2"
        '
        'MaxNSo2_125
        '
        Me.MaxNSo2_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo2_125.AutoSize = True
        Me.MaxNSo2_125.Name = "MaxNSo2_125"
        Me.MaxNSo2_125.TabIndex = 18
        Me.MaxNSo2_125.Text = "MaxNSo2_125"
        '
        'MaxNSo2_250
        '
        Me.MaxNSo2_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo2_250.AutoSize = True
        Me.MaxNSo2_250.Name = "MaxNSo2_250"
        Me.MaxNSo2_250.TabIndex = 19
        Me.MaxNSo2_250.Text = "MaxNSo2_250"
        '
        'MaxNSo2_500
        '
        Me.MaxNSo2_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo2_500.AutoSize = True
        Me.MaxNSo2_500.Name = "MaxNSo2_500"
        Me.MaxNSo2_500.TabIndex = 20
        Me.MaxNSo2_500.Text = "MaxNSo2_500"
        '
        'MaxNStd2_125
        '
        Me.MaxNStd2_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd2_125.AutoSize = True
        Me.MaxNStd2_125.Name = "MaxNStd2_125"
        Me.MaxNStd2_125.TabIndex = 21
        Me.MaxNStd2_125.Text = "MaxNStd2_125"
        '
        'MaxNStd2_250
        '
        Me.MaxNStd2_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd2_250.AutoSize = True
        Me.MaxNStd2_250.Name = "MaxNStd2_250"
        Me.MaxNStd2_250.TabIndex = 22
        Me.MaxNStd2_250.Text = "MaxNStd2_250"
        '
        'MaxNStd2_500
        '
        Me.MaxNStd2_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd2_500.AutoSize = True
        Me.MaxNStd2_500.Name = "MaxNStd2_500"
        Me.MaxNStd2_500.TabIndex = 23
        Me.MaxNStd2_500.Text = "MaxNStd2_500"
        '
        'Set3
        '
        Me.Set3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Set3.AutoSize = True
        Me.Set3.Name = "Set3"
        Me.Set3.TabIndex = 24
        Me.Set3.Text = "Set 3"
        '
        'RPI3
        '
        Me.RPI3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI3.AutoSize = True
        Me.RPI3.Name = "RPI3"
        Me.RPI3.TabIndex = 25
        Me.RPI3.Text = "RPI3"
        '
        'MaxNSo3_125
        '
        Me.MaxNSo3_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo3_125.AutoSize = True
        Me.MaxNSo3_125.Name = "MaxNSo3_125"
        Me.MaxNSo3_125.TabIndex = 26
        Me.MaxNSo3_125.Text = "MaxNSo3_125"
        '
        'MaxNSo3_250
        '
        Me.MaxNSo3_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo3_250.AutoSize = True
        Me.MaxNSo3_250.Name = "MaxNSo3_250"
        Me.MaxNSo3_250.TabIndex = 27
        Me.MaxNSo3_250.Text = "MaxNSo3_250"
        '
        'MaxNSo3_500
        '
        Me.MaxNSo3_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo3_500.AutoSize = True
        Me.MaxNSo3_500.Name = "MaxNSo3_500"
        Me.MaxNSo3_500.TabIndex = 28
        Me.MaxNSo3_500.Text = "MaxNSo3_500"
        '
        'MaxNStd3_125
        '
        Me.MaxNStd3_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd3_125.AutoSize = True
        Me.MaxNStd3_125.Name = "MaxNStd3_125"
        Me.MaxNStd3_125.TabIndex = 29
        Me.MaxNStd3_125.Text = "MaxNStd3_125"
        '
        'MaxNStd3_250
        '
        Me.MaxNStd3_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd3_250.AutoSize = True
        Me.MaxNStd3_250.Name = "MaxNStd3_250"
        Me.MaxNStd3_250.TabIndex = 30
        Me.MaxNStd3_250.Text = "MaxNStd3_250"
        '
        'MaxNStd3_500
        '
        Me.MaxNStd3_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd3_500.AutoSize = True
        Me.MaxNStd3_500.Name = "MaxNStd3_500"
        Me.MaxNStd3_500.TabIndex = 31
        Me.MaxNStd3_500.Text = "MaxNStd3_500"
        '
        'Set4
        '
        Me.Set4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Set4.AutoSize = True
        Me.Set4.Name = "Set4"
        Me.Set4.TabIndex = 32
        Me.Set4.Text = "Set 4"
        '
        'RPI4
        '
        Me.RPI4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI4.AutoSize = True
        Me.RPI4.Name = "RPI4"
        Me.RPI4.TabIndex = 33
        Me.RPI4.Text = "RPI4"
        '
        'MaxNSo4_125
        '
        Me.MaxNSo4_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo4_125.AutoSize = True
        Me.MaxNSo4_125.Name = "MaxNSo4_125"
        Me.MaxNSo4_125.TabIndex = 34
        Me.MaxNSo4_125.Text = "MaxNSo4_125"
        '
        'MaxNSo4_250
        '
        Me.MaxNSo4_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo4_250.AutoSize = True
        Me.MaxNSo4_250.Name = "MaxNSo4_250"
        Me.MaxNSo4_250.TabIndex = 35
        Me.MaxNSo4_250.Text = "MaxNSo4_250"
        '
        'MaxNSo4_500
        '
        Me.MaxNSo4_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo4_500.AutoSize = True
        Me.MaxNSo4_500.Name = "MaxNSo4_500"
        Me.MaxNSo4_500.TabIndex = 36
        Me.MaxNSo4_500.Text = "MaxNSo4_500"
        '
        'MaxNStd4_125
        '
        Me.MaxNStd4_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd4_125.AutoSize = True
        Me.MaxNStd4_125.Name = "MaxNStd4_125"
        Me.MaxNStd4_125.TabIndex = 37
        Me.MaxNStd4_125.Text = "MaxNStd4_125"
        '
        'MaxNStd4_250
        '
        Me.MaxNStd4_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd4_250.AutoSize = True
        Me.MaxNStd4_250.Name = "MaxNStd4_250"
        Me.MaxNStd4_250.TabIndex = 38
        Me.MaxNStd4_250.Text = "MaxNStd4_250"
        '
        'MaxNStd4_500
        '
        Me.MaxNStd4_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd4_500.AutoSize = True
        Me.MaxNStd4_500.Name = "MaxNStd4_500"
        Me.MaxNStd4_500.TabIndex = 39
        Me.MaxNStd4_500.Text = "MaxNStd4_500"
        '
        'Set5
        '
        Me.Set5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Set5.AutoSize = True
        Me.Set5.Name = "Set5"
        Me.Set5.TabIndex = 40
        Me.Set5.Text = "Set 5"
        '
        'RPI5
        '
        Me.RPI5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI5.AutoSize = True
        Me.RPI5.Name = "RPI5"
        Me.RPI5.TabIndex = 41
        Me.RPI5.Text = "RPI5"
        '
        'MaxNSo5_125
        '
        Me.MaxNSo5_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo5_125.AutoSize = True
        Me.MaxNSo5_125.Name = "MaxNSo5_125"
        Me.MaxNSo5_125.TabIndex = 42
        Me.MaxNSo5_125.Text = "MaxNSo5_125"
        '
        'MaxNSo5_250
        '
        Me.MaxNSo5_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo5_250.AutoSize = True
        Me.MaxNSo5_250.Name = "MaxNSo5_250"
        Me.MaxNSo5_250.TabIndex = 43
        Me.MaxNSo5_250.Text = "MaxNSo5_250"
        '
        'MaxNSo5_500
        '
        Me.MaxNSo5_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNSo5_500.AutoSize = True
        Me.MaxNSo5_500.Name = "MaxNSo5_500"
        Me.MaxNSo5_500.TabIndex = 44
        Me.MaxNSo5_500.Text = "MaxNSo5_500"
        '
        'MaxNStd5_125
        '
        Me.MaxNStd5_125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd5_125.AutoSize = True
        Me.MaxNStd5_125.Name = "MaxNStd5_125"
        Me.MaxNStd5_125.TabIndex = 45
        Me.MaxNStd5_125.Text = "MaxNStd5_125"
        '
        'MaxNStd5_250
        '
        Me.MaxNStd5_250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd5_250.AutoSize = True
        Me.MaxNStd5_250.Name = "MaxNStd5_250"
        Me.MaxNStd5_250.TabIndex = 46
        Me.MaxNStd5_250.Text = "MaxNStd5_250"
        '
        'MaxNStd5_500
        '
        Me.MaxNStd5_500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxNStd5_500.AutoSize = True
        Me.MaxNStd5_500.Name = "MaxNStd5_500"
        Me.MaxNStd5_500.TabIndex = 47
        Me.MaxNStd5_500.Text = "MaxNStd5_500"
        '
        'ModuleButton
        '
        Me.ModuleButton.Location = New System.Drawing.Point(24, 262)
        Me.ModuleButton.Name = "ModuleButton"
        Me.ModuleButton.Size = New System.Drawing.Size(120, 40)
        Me.ModuleButton.TabIndex = 2
        Me.ModuleButton.Text = "Select Module && Assemblies"
        Me.ModuleButton.UseVisualStyleBackColor = True
        '
        'RatiosButton
        '
        Me.RatiosButton.Location = New System.Drawing.Point(152, 262)
        Me.RatiosButton.Name = "RatiosButton"
        Me.RatiosButton.Size = New System.Drawing.Size(120, 40)
        Me.RatiosButton.TabIndex = 3
        Me.RatiosButton.Text = "Network Loading Ratios"
        Me.RatiosButton.UseVisualStyleBackColor = True
        '
        'EtherNetButton
        '
        Me.EtherNetButton.Location = New System.Drawing.Point(280, 262)
        Me.EtherNetButton.Name = "EtherNetButton"
        Me.EtherNetButton.Size = New System.Drawing.Size(120, 40)
        Me.EtherNetButton.TabIndex = 4
        Me.EtherNetButton.Text = "EtherNet/IP Standard Connections"
        Me.EtherNetButton.UseVisualStyleBackColor = True
        '
        'PointBusButton
        '
        Me.PointBusButton.Location = New System.Drawing.Point(408, 262)
        Me.PointBusButton.Name = "PointBusButton"
        Me.PointBusButton.Size = New System.Drawing.Size(120, 40)
        Me.PointBusButton.TabIndex = 5
        Me.PointBusButton.Text = "PointBus Standard Connections"
        Me.PointBusButton.UseVisualStyleBackColor = True
        '
        'RemoteRackButton
        '
        Me.RemoteRackButton.Location = New System.Drawing.Point(536, 262)
        Me.RemoteRackButton.Name = "RemoteRackButton"
        Me.RemoteRackButton.Size = New System.Drawing.Size(120, 40)
        Me.RemoteRackButton.TabIndex = 6
        Me.RemoteRackButton.Text = "Remote Rack"
        Me.RemoteRackButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(664, 262)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(120, 40)
        Me.CloseButton.TabIndex = 7
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SystemEstimator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 322)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.RemoteRackButton)
        Me.Controls.Add(Me.PointBusButton)
        Me.Controls.Add(Me.EtherNetButton)
        Me.Controls.Add(Me.RatiosButton)
        Me.Controls.Add(Me.ModuleButton)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "SystemEstimator"
        Me.Text = "System Estimator"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Header1 As System.Windows.Forms.Label
    Friend WithEvents Header2 As System.Windows.Forms.Label
    Friend WithEvents Header3 As System.Windows.Forms.Label
    Friend WithEvents Header4 As System.Windows.Forms.Label
    Friend WithEvents Header5 As System.Windows.Forms.Label
    Friend WithEvents Header6 As System.Windows.Forms.Label
    Friend WithEvents Header7 As System.Windows.Forms.Label
    Friend WithEvents Header8 As System.Windows.Forms.Label
    Friend WithEvents Set1 As System.Windows.Forms.Label
    Friend WithEvents RPI1 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo1_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo1_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo1_500 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd1_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd1_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd1_500 As System.Windows.Forms.Label
    Friend WithEvents Set2 As System.Windows.Forms.Label
    Friend WithEvents RPI2 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo2_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo2_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo2_500 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd2_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd2_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd2_500 As System.Windows.Forms.Label
    Friend WithEvents Set3 As System.Windows.Forms.Label
    Friend WithEvents RPI3 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo3_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo3_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo3_500 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd3_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd3_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd3_500 As System.Windows.Forms.Label
    Friend WithEvents Set4 As System.Windows.Forms.Label
    Friend WithEvents RPI4 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo4_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo4_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo4_500 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd4_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd4_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd4_500 As System.Windows.Forms.Label
    Friend WithEvents Set5 As System.Windows.Forms.Label
    Friend WithEvents RPI5 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo5_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo5_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNSo5_500 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd5_125 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd5_250 As System.Windows.Forms.Label
    Friend WithEvents MaxNStd5_500 As System.Windows.Forms.Label
    Friend WithEvents ModuleButton As System.Windows.Forms.Button
    Friend WithEvents RatiosButton As System.Windows.Forms.Button
    Friend WithEvents EtherNetButton As System.Windows.Forms.Button
    Friend WithEvents PointBusButton As System.Windows.Forms.Button
    Friend WithEvents RemoteRackButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
