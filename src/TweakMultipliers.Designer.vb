<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TweakMultipliers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TweakMultipliers))
        Me.PreviousButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.InputTimeoutMult = New System.Windows.Forms.TextBox
        Me.OutputTOM = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.AsOutDM5 = New System.Windows.Forms.Label
        Me.AsOutDM4 = New System.Windows.Forms.Label
        Me.AsOutDM3 = New System.Windows.Forms.Label
        Me.AsOutDM2 = New System.Windows.Forms.Label
        Me.AsOutDM1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.LabelCell1_2 = New System.Windows.Forms.Label
        Me.LabelCell1_3 = New System.Windows.Forms.Label
        Me.LabelCell1_4 = New System.Windows.Forms.Label
        Me.LabelCell1_5 = New System.Windows.Forms.Label
        Me.LabelCell1_6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.RPI1 = New System.Windows.Forms.Label
        Me.RPI2 = New System.Windows.Forms.Label
        Me.RPI3 = New System.Windows.Forms.Label
        Me.RPI4 = New System.Windows.Forms.Label
        Me.RPI5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SugOutDM1 = New System.Windows.Forms.Label
        Me.SugOutDM2 = New System.Windows.Forms.Label
        Me.SugOutDM3 = New System.Windows.Forms.Label
        Me.SugOutDM4 = New System.Windows.Forms.Label
        Me.SugOutDm5 = New System.Windows.Forms.Label
        Me.OptimizeChkBox = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PreviousButton
        '
        Me.PreviousButton.Location = New System.Drawing.Point(324, 534)
        Me.PreviousButton.Name = "PreviousButton"
        Me.PreviousButton.Size = New System.Drawing.Size(75, 33)
        Me.PreviousButton.TabIndex = 15
        Me.PreviousButton.Text = "Close"
        Me.PreviousButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(667, 85)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Input Timeout Mulitiplier"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Output Timeout Mulitiplier"
        '
        'InputTimeoutMult
        '
        Me.InputTimeoutMult.Location = New System.Drawing.Point(260, 9)
        Me.InputTimeoutMult.Name = "InputTimeoutMult"
        Me.InputTimeoutMult.Size = New System.Drawing.Size(100, 20)
        Me.InputTimeoutMult.TabIndex = 22
        '
        'OutputTOM
        '
        Me.OutputTOM.Location = New System.Drawing.Point(260, 33)
        Me.OutputTOM.Name = "OutputTOM"
        Me.OutputTOM.Size = New System.Drawing.Size(100, 20)
        Me.OutputTOM.TabIndex = 24
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.OutputTOM)
        Me.Panel1.Controls.Add(Me.InputTimeoutMult)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(29, 109)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(370, 63)
        Me.Panel1.TabIndex = 29
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.AsOutDM5, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AsOutDM4, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AsOutDM3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AsOutDM2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.AsOutDM1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelCell1_6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SugOutDM1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SugOutDM2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SugOutDM3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SugOutDM4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SugOutDm5, 5, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(37, 340)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(568, 170)
        Me.TableLayoutPanel1.TabIndex = 31
        '
        'AsOutDM5
        '
        Me.AsOutDM5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsOutDM5.AutoSize = True
        Me.AsOutDM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOutDM5.Location = New System.Drawing.Point(493, 70)
        Me.AsOutDM5.Name = "AsOutDM5"
        Me.AsOutDM5.Size = New System.Drawing.Size(70, 48)
        Me.AsOutDM5.TabIndex = 30
        Me.AsOutDM5.Text = "Label5"
        Me.AsOutDM5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AsOutDM4
        '
        Me.AsOutDM4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsOutDM4.AutoSize = True
        Me.AsOutDM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOutDM4.Location = New System.Drawing.Point(411, 70)
        Me.AsOutDM4.Name = "AsOutDM4"
        Me.AsOutDM4.Size = New System.Drawing.Size(74, 48)
        Me.AsOutDM4.TabIndex = 29
        Me.AsOutDM4.Text = "Label5"
        Me.AsOutDM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AsOutDM3
        '
        Me.AsOutDM3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsOutDM3.AutoSize = True
        Me.AsOutDM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOutDM3.Location = New System.Drawing.Point(329, 70)
        Me.AsOutDM3.Name = "AsOutDM3"
        Me.AsOutDM3.Size = New System.Drawing.Size(74, 48)
        Me.AsOutDM3.TabIndex = 28
        Me.AsOutDM3.Text = "Label5"
        Me.AsOutDM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AsOutDM2
        '
        Me.AsOutDM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsOutDM2.AutoSize = True
        Me.AsOutDM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOutDM2.Location = New System.Drawing.Point(247, 70)
        Me.AsOutDM2.Name = "AsOutDM2"
        Me.AsOutDM2.Size = New System.Drawing.Size(74, 48)
        Me.AsOutDM2.TabIndex = 27
        Me.AsOutDM2.Text = "Label5"
        Me.AsOutDM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AsOutDM1
        '
        Me.AsOutDM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsOutDM1.AutoSize = True
        Me.AsOutDM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsOutDM1.Location = New System.Drawing.Point(165, 70)
        Me.AsOutDM1.Name = "AsOutDM1"
        Me.AsOutDM1.Size = New System.Drawing.Size(74, 48)
        Me.AsOutDM1.TabIndex = 26
        Me.AsOutDM1.Text = "Label5"
        Me.AsOutDM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 48)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Network Delay " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mulitipliers (in %)"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_1.Location = New System.Drawing.Point(5, 2)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(125, 16)
        Me.Label1_1.TabIndex = 0
        Me.Label1_1.Text = "Data Parameters"
        '
        'LabelCell1_2
        '
        Me.LabelCell1_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_2.AutoSize = True
        Me.LabelCell1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_2.Location = New System.Drawing.Point(165, 2)
        Me.LabelCell1_2.Name = "LabelCell1_2"
        Me.LabelCell1_2.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_2.TabIndex = 1
        Me.LabelCell1_2.Text = "Reaction " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set 1"
        Me.LabelCell1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_3
        '
        Me.LabelCell1_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_3.AutoSize = True
        Me.LabelCell1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_3.Location = New System.Drawing.Point(247, 2)
        Me.LabelCell1_3.Name = "LabelCell1_3"
        Me.LabelCell1_3.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_3.TabIndex = 2
        Me.LabelCell1_3.Text = "Reaction " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set 2"
        Me.LabelCell1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_4
        '
        Me.LabelCell1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_4.AutoSize = True
        Me.LabelCell1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_4.Location = New System.Drawing.Point(329, 2)
        Me.LabelCell1_4.Name = "LabelCell1_4"
        Me.LabelCell1_4.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_4.TabIndex = 3
        Me.LabelCell1_4.Text = "Reaction " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set 3"
        Me.LabelCell1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_5
        '
        Me.LabelCell1_5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_5.AutoSize = True
        Me.LabelCell1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_5.Location = New System.Drawing.Point(411, 2)
        Me.LabelCell1_5.Name = "LabelCell1_5"
        Me.LabelCell1_5.Size = New System.Drawing.Size(74, 32)
        Me.LabelCell1_5.TabIndex = 4
        Me.LabelCell1_5.Text = "Reaction " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set 4"
        Me.LabelCell1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCell1_6
        '
        Me.LabelCell1_6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelCell1_6.AutoSize = True
        Me.LabelCell1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCell1_6.Location = New System.Drawing.Point(493, 2)
        Me.LabelCell1_6.Name = "LabelCell1_6"
        Me.LabelCell1_6.Size = New System.Drawing.Size(70, 32)
        Me.LabelCell1_6.TabIndex = 5
        Me.LabelCell1_6.Text = "Reaction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set 5"
        Me.LabelCell1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 32)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Suggested " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RPI Value (in ms)"
        '
        'RPI1
        '
        Me.RPI1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RPI1.AutoSize = True
        Me.RPI1.BackColor = System.Drawing.SystemColors.Info
        Me.RPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPI1.Location = New System.Drawing.Point(165, 36)
        Me.RPI1.Name = "RPI1"
        Me.RPI1.Size = New System.Drawing.Size(74, 32)
        Me.RPI1.TabIndex = 7
        Me.RPI1.Text = "RPI1"
        Me.RPI1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI2
        '
        Me.RPI2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RPI2.AutoSize = True
        Me.RPI2.BackColor = System.Drawing.SystemColors.Info
        Me.RPI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPI2.Location = New System.Drawing.Point(247, 36)
        Me.RPI2.Name = "RPI2"
        Me.RPI2.Size = New System.Drawing.Size(74, 32)
        Me.RPI2.TabIndex = 8
        Me.RPI2.Text = "RPI2"
        Me.RPI2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI3
        '
        Me.RPI3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RPI3.AutoSize = True
        Me.RPI3.BackColor = System.Drawing.SystemColors.Info
        Me.RPI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPI3.Location = New System.Drawing.Point(329, 36)
        Me.RPI3.Name = "RPI3"
        Me.RPI3.Size = New System.Drawing.Size(74, 32)
        Me.RPI3.TabIndex = 9
        Me.RPI3.Text = "RPI3"
        Me.RPI3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI4
        '
        Me.RPI4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RPI4.AutoSize = True
        Me.RPI4.BackColor = System.Drawing.SystemColors.Info
        Me.RPI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPI4.Location = New System.Drawing.Point(411, 36)
        Me.RPI4.Name = "RPI4"
        Me.RPI4.Size = New System.Drawing.Size(74, 32)
        Me.RPI4.TabIndex = 10
        Me.RPI4.Text = "RPI4"
        Me.RPI4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RPI5
        '
        Me.RPI5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RPI5.AutoSize = True
        Me.RPI5.BackColor = System.Drawing.SystemColors.Info
        Me.RPI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPI5.Location = New System.Drawing.Point(493, 36)
        Me.RPI5.Name = "RPI5"
        Me.RPI5.Size = New System.Drawing.Size(70, 32)
        Me.RPI5.TabIndex = 11
        Me.RPI5.Text = "RPI5"
        Me.RPI5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(152, 48)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Optimized Output" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Network Delay Multiplier" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (in %)"
        '
        'SugOutDM1
        '
        Me.SugOutDM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SugOutDM1.AutoSize = True
        Me.SugOutDM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SugOutDM1.Location = New System.Drawing.Point(165, 120)
        Me.SugOutDM1.Name = "SugOutDM1"
        Me.SugOutDM1.Size = New System.Drawing.Size(74, 48)
        Me.SugOutDM1.TabIndex = 15
        Me.SugOutDM1.Text = "Label5"
        Me.SugOutDM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugOutDM2
        '
        Me.SugOutDM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SugOutDM2.AutoSize = True
        Me.SugOutDM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SugOutDM2.Location = New System.Drawing.Point(247, 120)
        Me.SugOutDM2.Name = "SugOutDM2"
        Me.SugOutDM2.Size = New System.Drawing.Size(74, 48)
        Me.SugOutDM2.TabIndex = 16
        Me.SugOutDM2.Text = "Label6"
        Me.SugOutDM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugOutDM3
        '
        Me.SugOutDM3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SugOutDM3.AutoSize = True
        Me.SugOutDM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SugOutDM3.Location = New System.Drawing.Point(329, 120)
        Me.SugOutDM3.Name = "SugOutDM3"
        Me.SugOutDM3.Size = New System.Drawing.Size(74, 48)
        Me.SugOutDM3.TabIndex = 17
        Me.SugOutDM3.Text = "Label13"
        Me.SugOutDM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugOutDM4
        '
        Me.SugOutDM4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SugOutDM4.AutoSize = True
        Me.SugOutDM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SugOutDM4.Location = New System.Drawing.Point(411, 120)
        Me.SugOutDM4.Name = "SugOutDM4"
        Me.SugOutDM4.Size = New System.Drawing.Size(74, 48)
        Me.SugOutDM4.TabIndex = 18
        Me.SugOutDM4.Text = "Label14"
        Me.SugOutDM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SugOutDm5
        '
        Me.SugOutDm5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SugOutDm5.AutoSize = True
        Me.SugOutDm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SugOutDm5.Location = New System.Drawing.Point(493, 120)
        Me.SugOutDm5.Name = "SugOutDm5"
        Me.SugOutDm5.Size = New System.Drawing.Size(70, 48)
        Me.SugOutDm5.TabIndex = 19
        Me.SugOutDm5.Text = "Label15"
        Me.SugOutDm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OptimizeChkBox
        '
        Me.OptimizeChkBox.AutoSize = True
        Me.OptimizeChkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptimizeChkBox.Location = New System.Drawing.Point(229, 287)
        Me.OptimizeChkBox.Name = "OptimizeChkBox"
        Me.OptimizeChkBox.Size = New System.Drawing.Size(293, 52)
        Me.OptimizeChkBox.TabIndex = 33
        Me.OptimizeChkBox.Text = "Optimize Reaction Time " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: The input and output in your safety" & _
            " loop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is assumed to be on the same subnet"
        Me.OptimizeChkBox.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(592, 96)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'TweakMultipliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(730, 579)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OptimizeChkBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PreviousButton)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TweakMultipliers"
        Me.Text = "Optimize Delay Multipliers"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PreviousButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InputTimeoutMult As System.Windows.Forms.TextBox
    Friend WithEvents OutputTOM As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_2 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_3 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_4 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_5 As System.Windows.Forms.Label
    Friend WithEvents LabelCell1_6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RPI1 As System.Windows.Forms.Label
    Friend WithEvents RPI2 As System.Windows.Forms.Label
    Friend WithEvents RPI3 As System.Windows.Forms.Label
    Friend WithEvents RPI4 As System.Windows.Forms.Label
    Friend WithEvents RPI5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SugOutDM1 As System.Windows.Forms.Label
    Friend WithEvents SugOutDM2 As System.Windows.Forms.Label
    Friend WithEvents SugOutDM3 As System.Windows.Forms.Label
    Friend WithEvents SugOutDM4 As System.Windows.Forms.Label
    Friend WithEvents SugOutDm5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AsOutDM5 As System.Windows.Forms.Label
    Friend WithEvents AsOutDM4 As System.Windows.Forms.Label
    Friend WithEvents AsOutDM3 As System.Windows.Forms.Label
    Friend WithEvents AsOutDM2 As System.Windows.Forms.Label
    Friend WithEvents AsOutDM1 As System.Windows.Forms.Label
    Friend WithEvents OptimizeChkBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
