<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ratios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ratios))
        Me.loading_ratio = New System.Windows.Forms.Label()
        Me.RatioSafetyOnly = New System.Windows.Forms.NumericUpDown()
        Me.RatioSafetyStd = New System.Windows.Forms.NumericUpDown()
        Me.SafetyOnlyRatioLabel = New System.Windows.Forms.Label()
        Me.SafetyStdRatioLabel = New System.Windows.Forms.Label()
        Me.GoBack = New System.Windows.Forms.Button()
        Me.ResetToDefaults = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelCell1_4 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelCell1_3 = New System.Windows.Forms.Label()
        Me.LabelCell1_5 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelCell1_2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.RatioSafetyOnly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RatioSafetyStd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'loading_ratio
        '
        Me.loading_ratio.AutoSize = True
        Me.loading_ratio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loading_ratio.Location = New System.Drawing.Point(31, 20)
        Me.loading_ratio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.loading_ratio.Name = "loading_ratio"
        Me.loading_ratio.Size = New System.Drawing.Size(583, 100)
        Me.loading_ratio.TabIndex = 0
        Me.loading_ratio.Text = resources.GetString("loading_ratio.Text")
        Me.loading_ratio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RatioSafetyOnly
        '
        Me.RatioSafetyOnly.Location = New System.Drawing.Point(205, 128)
        Me.RatioSafetyOnly.Name = "RatioSafetyOnly"
        Me.RatioSafetyOnly.ReadOnly = True
        Me.RatioSafetyOnly.Size = New System.Drawing.Size(51, 27)
        Me.RatioSafetyOnly.TabIndex = 3
        Me.RatioSafetyOnly.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RatioSafetyOnly.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'RatioSafetyStd
        '
        Me.RatioSafetyStd.Location = New System.Drawing.Point(429, 128)
        Me.RatioSafetyStd.Name = "RatioSafetyStd"
        Me.RatioSafetyStd.ReadOnly = True
        Me.RatioSafetyStd.Size = New System.Drawing.Size(51, 27)
        Me.RatioSafetyStd.TabIndex = 4
        Me.RatioSafetyStd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RatioSafetyStd.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'SafetyOnlyRatioLabel
        '
        Me.SafetyOnlyRatioLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SafetyOnlyRatioLabel.AutoSize = True
        Me.SafetyOnlyRatioLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyOnlyRatioLabel.Location = New System.Drawing.Point(143, 131)
        Me.SafetyOnlyRatioLabel.Name = "SafetyOnlyRatioLabel"
        Me.SafetyOnlyRatioLabel.Size = New System.Drawing.Size(29, 20)
        Me.SafetyOnlyRatioLabel.TabIndex = 5
        Me.SafetyOnlyRatioLabel.Text = "80"
        '
        'SafetyStdRatioLabel
        '
        Me.SafetyStdRatioLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SafetyStdRatioLabel.AutoSize = True
        Me.SafetyStdRatioLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SafetyStdRatioLabel.Location = New System.Drawing.Point(367, 131)
        Me.SafetyStdRatioLabel.Name = "SafetyStdRatioLabel"
        Me.SafetyStdRatioLabel.Size = New System.Drawing.Size(29, 20)
        Me.SafetyStdRatioLabel.TabIndex = 6
        Me.SafetyStdRatioLabel.Text = "50"
        '
        'GoBack
        '
        Me.GoBack.Location = New System.Drawing.Point(269, 324)
        Me.GoBack.Margin = New System.Windows.Forms.Padding(4)
        Me.GoBack.Name = "GoBack"
        Me.GoBack.Size = New System.Drawing.Size(100, 39)
        Me.GoBack.TabIndex = 35
        Me.GoBack.Text = "Return"
        Me.GoBack.UseVisualStyleBackColor = True
        '
        'ResetToDefaults
        '
        Me.ResetToDefaults.Location = New System.Drawing.Point(7, 7)
        Me.ResetToDefaults.Margin = New System.Windows.Forms.Padding(4)
        Me.ResetToDefaults.Name = "ResetToDefaults"
        Me.TableLayoutPanel1.SetRowSpan(Me.ResetToDefaults, 2)
        Me.ResetToDefaults.Size = New System.Drawing.Size(97, 69)
        Me.ResetToDefaults.TabIndex = 37
        Me.ResetToDefaults.Text = "Reset to Defaults"
        Me.ResetToDefaults.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(181, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 20)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(405, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 20)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = ":"
        '
        'Label44
        '
        Me.Label44.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label44, 3)
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(339, 3)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(199, 40)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Ratio for Safety and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standard Calculation"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_4
        '
        Me.LabelCell1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_4.AutoSize = True
        Me.LabelCell1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_4.Location = New System.Drawing.Point(206, 46)
        Me.LabelCell1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCell1_4.Name = "LabelCell1_4"
        Me.LabelCell1_4.Size = New System.Drawing.Size(104, 40)
        Me.LabelCell1_4.TabIndex = 3
        Me.LabelCell1_4.Text = "Maintenance"
        Me.LabelCell1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label43, 3)
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(115, 3)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(195, 40)
        Me.Label43.TabIndex = 41
        Me.Label43.Text = "Ratio for Safety " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only Calculation"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_3, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_5, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SafetyOnlyRatioLabel, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RatioSafetyOnly, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SafetyStdRatioLabel, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RatioSafetyStd, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ResetToDefaults, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(35, 132)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(13, 12, 13, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(545, 161)
        Me.TableLayoutPanel1.TabIndex = 46
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(369, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 20)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "50"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(429, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 20)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "50"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(205, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 20)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "20"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(405, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 20)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = ":"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 20)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Default"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(405, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 40)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = ":"
        '
        'LabelCell1_3
        '
        Me.LabelCell1_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_3.AutoSize = True
        Me.LabelCell1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_3.Location = New System.Drawing.Point(339, 46)
        Me.LabelCell1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCell1_3.Name = "LabelCell1_3"
        Me.LabelCell1_3.Size = New System.Drawing.Size(56, 40)
        Me.LabelCell1_3.TabIndex = 47
        Me.LabelCell1_3.Text = "Safety"
        Me.LabelCell1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_5
        '
        Me.LabelCell1_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_5.AutoSize = True
        Me.LabelCell1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_5.Location = New System.Drawing.Point(430, 46)
        Me.LabelCell1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCell1_5.Name = "LabelCell1_5"
        Me.LabelCell1_5.Size = New System.Drawing.Size(108, 40)
        Me.LabelCell1_5.TabIndex = 48
        Me.LabelCell1_5.Text = "Standard and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maintenance"
        Me.LabelCell1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(181, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 40)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = ":"
        '
        'LabelCell1_2
        '
        Me.LabelCell1_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_2.AutoSize = True
        Me.LabelCell1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_2.Location = New System.Drawing.Point(115, 46)
        Me.LabelCell1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCell1_2.Name = "LabelCell1_2"
        Me.LabelCell1_2.Size = New System.Drawing.Size(56, 40)
        Me.LabelCell1_2.TabIndex = 47
        Me.LabelCell1_2.Text = "Safety"
        Me.LabelCell1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(181, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 20)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = ":"
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 33)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Customize"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(145, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 20)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "80"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ratios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(660, 386)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GoBack)
        Me.Controls.Add(Me.loading_ratio)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Ratios"
        Me.Text = "Network Loading Ratios"
        CType(Me.RatioSafetyOnly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RatioSafetyStd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents loading_ratio As System.Windows.Forms.Label
    Friend WithEvents RatioSafetyOnly As System.Windows.Forms.NumericUpDown
    Friend WithEvents RatioSafetyStd As System.Windows.Forms.NumericUpDown
    Friend WithEvents SafetyOnlyRatioLabel As System.Windows.Forms.Label
    Friend WithEvents SafetyStdRatioLabel As System.Windows.Forms.Label
    Friend WithEvents GoBack As System.Windows.Forms.Button
    Friend WithEvents ResetToDefaults As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_4 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_2 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
