<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IOSizeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IOSizeForm))
        Me.loading_ratio = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.ModuleType = New System.Windows.Forms.ComboBox
        Me.InputDataSize = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.OutputDataSize = New System.Windows.Forms.NumericUpDown
        Me.InputMix = New System.Windows.Forms.ComboBox
        Me.OutputMix = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ResetToDefault = New System.Windows.Forms.Button
        Me.GoBack = New System.Windows.Forms.Button
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.InputDataSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputDataSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'loading_ratio
        '
        Me.loading_ratio.AutoSize = True
        Me.loading_ratio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loading_ratio.Location = New System.Drawing.Point(24, 20)
        Me.loading_ratio.Name = "loading_ratio"
        Me.loading_ratio.Size = New System.Drawing.Size(445, 105)
        Me.loading_ratio.TabIndex = 1
        Me.loading_ratio.Text = resources.GetString("loading_ratio.Text")
        Me.loading_ratio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ModuleType, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.InputDataSize, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OutputDataSize, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.InputMix, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.OutputMix, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(26, 138)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(409, 158)
        Me.TableLayoutPanel2.TabIndex = 48
        '
        'ModuleType
        '
        Me.ModuleType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.SetColumnSpan(Me.ModuleType, 2)
        Me.ModuleType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModuleType.FormattingEnabled = True
        Me.ModuleType.Items.AddRange(New Object() {"1791DS-IB12", "1791DS-IB4XOW4", "1791DS-IB8XOB8", "1791DS-IB8XOBV4/A", "1732DS-IB8XOBV4/A", "1791DS-IB16/A"})
        Me.ModuleType.Location = New System.Drawing.Point(5, 25)
        Me.ModuleType.Margin = New System.Windows.Forms.Padding(2)
        Me.ModuleType.Name = "ModuleType"
        Me.ModuleType.Size = New System.Drawing.Size(399, 23)
        Me.ModuleType.TabIndex = 54
        '
        'InputDataSize
        '
        Me.InputDataSize.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputDataSize.Location = New System.Drawing.Point(5, 126)
        Me.InputDataSize.Margin = New System.Windows.Forms.Padding(2)
        Me.InputDataSize.Name = "InputDataSize"
        Me.InputDataSize.ReadOnly = True
        Me.InputDataSize.Size = New System.Drawing.Size(196, 20)
        Me.InputDataSize.TabIndex = 50
        Me.InputDataSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InputDataSize.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 104)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(196, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Safety Input Data Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(208, 104)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Safety Output Data Size"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 3)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(399, 17)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Module Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutputDataSize
        '
        Me.OutputDataSize.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputDataSize.Location = New System.Drawing.Point(208, 126)
        Me.OutputDataSize.Margin = New System.Windows.Forms.Padding(2)
        Me.OutputDataSize.Name = "OutputDataSize"
        Me.OutputDataSize.ReadOnly = True
        Me.OutputDataSize.Size = New System.Drawing.Size(196, 20)
        Me.OutputDataSize.TabIndex = 51
        Me.OutputDataSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OutputDataSize.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'InputMix
        '
        Me.InputMix.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InputMix.FormattingEnabled = True
        Me.InputMix.Items.AddRange(New Object() {"Safety ", "Small Safety + Pt. Status", "Safety + Pt. Status", "Safety + Combined Status + Muting", "Safety + Pt. Status + Muting", "Safety + Pt. Status + Muting + Test Out"})
        Me.InputMix.Location = New System.Drawing.Point(5, 75)
        Me.InputMix.Margin = New System.Windows.Forms.Padding(2)
        Me.InputMix.Name = "InputMix"
        Me.InputMix.Size = New System.Drawing.Size(196, 21)
        Me.InputMix.TabIndex = 55
        '
        'OutputMix
        '
        Me.OutputMix.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutputMix.FormattingEnabled = True
        Me.OutputMix.Items.AddRange(New Object() {"Test Ouputs", "No Outputs"})
        Me.OutputMix.Location = New System.Drawing.Point(208, 75)
        Me.OutputMix.Margin = New System.Windows.Forms.Padding(2)
        Me.OutputMix.Name = "OutputMix"
        Me.OutputMix.Size = New System.Drawing.Size(196, 21)
        Me.OutputMix.TabIndex = 56
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 53)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(399, 17)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Assembly Type"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResetToDefault
        '
        Me.ResetToDefault.Location = New System.Drawing.Point(176, 315)
        Me.ResetToDefault.Margin = New System.Windows.Forms.Padding(2)
        Me.ResetToDefault.Name = "ResetToDefault"
        Me.ResetToDefault.Size = New System.Drawing.Size(114, 32)
        Me.ResetToDefault.TabIndex = 58
        Me.ResetToDefault.Text = "Reset to defaults"
        Me.ResetToDefault.UseVisualStyleBackColor = True
        '
        'GoBack
        '
        Me.GoBack.Location = New System.Drawing.Point(192, 362)
        Me.GoBack.Name = "GoBack"
        Me.GoBack.Size = New System.Drawing.Size(75, 32)
        Me.GoBack.TabIndex = 49
        Me.GoBack.Text = "Return"
        Me.GoBack.UseVisualStyleBackColor = True
        '
        'IOSizeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(490, 405)
        Me.Controls.Add(Me.GoBack)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.loading_ratio)
        Me.Controls.Add(Me.ResetToDefault)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "IOSizeForm"
        Me.Text = "Select Module & Assemblies"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.InputDataSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputDataSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents loading_ratio As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GoBack As System.Windows.Forms.Button
    Friend WithEvents ModuleType As System.Windows.Forms.ComboBox
    Friend WithEvents InputMix As System.Windows.Forms.ComboBox
    Friend WithEvents OutputMix As System.Windows.Forms.ComboBox
    Friend WithEvents ResetToDefault As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents InputDataSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents OutputDataSize As System.Windows.Forms.NumericUpDown
End Class
