<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EtherNetStdCnctns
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EtherNetStdCnctns))
        Me.GoBack = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.helpBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TotalBW = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CnxnBandwidth = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumCnxns3 = New System.Windows.Forms.TextBox()
        Me.NumCnxns4 = New System.Windows.Forms.TextBox()
        Me.NumCnxns5 = New System.Windows.Forms.TextBox()
        Me.RPI1 = New System.Windows.Forms.TextBox()
        Me.RPI2 = New System.Windows.Forms.TextBox()
        Me.RPI3 = New System.Windows.Forms.TextBox()
        Me.RPI4 = New System.Windows.Forms.TextBox()
        Me.RPI5 = New System.Windows.Forms.TextBox()
        Me.NumCnxns2 = New System.Windows.Forms.TextBox()
        Me.NumCnxns1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.loading_ratio = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Std_IO_Cnxn_Type = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GoBack
        '
        Me.GoBack.Location = New System.Drawing.Point(365, 481)
        Me.GoBack.Name = "GoBack"
        Me.GoBack.Size = New System.Drawing.Size(75, 32)
        Me.GoBack.TabIndex = 36
        Me.GoBack.Text = "Return"
        Me.GoBack.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.helpBtn)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.loading_ratio)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Std_IO_Cnxn_Type)
        Me.Panel1.Location = New System.Drawing.Point(20, 10)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(776, 455)
        Me.Panel1.TabIndex = 40
        '
        'helpBtn
        '
        Me.helpBtn.Location = New System.Drawing.Point(486, 383)
        Me.helpBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.helpBtn.Name = "helpBtn"
        Me.helpBtn.Size = New System.Drawing.Size(56, 38)
        Me.helpBtn.TabIndex = 48
        Me.helpBtn.Text = "Help!"
        Me.helpBtn.UseVisualStyleBackColor = True
        Me.helpBtn.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TotalBW)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.CnxnBandwidth)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(398, 269)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 105)
        Me.Panel2.TabIndex = 47
        '
        'TotalBW
        '
        Me.TotalBW.AutoSize = True
        Me.TotalBW.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalBW.Location = New System.Drawing.Point(144, 23)
        Me.TotalBW.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotalBW.Name = "TotalBW"
        Me.TotalBW.Size = New System.Drawing.Size(69, 17)
        Me.TotalBW.TabIndex = 46
        Me.TotalBW.Text = "TotalBW"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 6)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 34)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Total Standard " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bandwidth Required:"
        '
        'CnxnBandwidth
        '
        Me.CnxnBandwidth.AutoSize = True
        Me.CnxnBandwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CnxnBandwidth.Location = New System.Drawing.Point(144, 72)
        Me.CnxnBandwidth.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.CnxnBandwidth.Name = "CnxnBandwidth"
        Me.CnxnBandwidth.Size = New System.Drawing.Size(67, 17)
        Me.CnxnBandwidth.TabIndex = 43
        Me.CnxnBandwidth.Text = "CnxnBW"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 55)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 34)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Bandwidth for this " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "connection type:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(251, 163)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 38)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Connection Types Explained"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.NumCnxns3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.NumCnxns4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.NumCnxns5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RPI5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.NumCnxns2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.NumCnxns1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(22, 255)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(289, 156)
        Me.TableLayoutPanel1.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(167, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "RPI (in ms)"
        '
        'NumCnxns3
        '
        Me.NumCnxns3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumCnxns3.Location = New System.Drawing.Point(4, 73)
        Me.NumCnxns3.Margin = New System.Windows.Forms.Padding(2)
        Me.NumCnxns3.Name = "NumCnxns3"
        Me.NumCnxns3.Size = New System.Drawing.Size(157, 20)
        Me.NumCnxns3.TabIndex = 4
        Me.NumCnxns3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumCnxns4
        '
        Me.NumCnxns4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumCnxns4.Location = New System.Drawing.Point(4, 99)
        Me.NumCnxns4.Margin = New System.Windows.Forms.Padding(2)
        Me.NumCnxns4.Name = "NumCnxns4"
        Me.NumCnxns4.Size = New System.Drawing.Size(157, 20)
        Me.NumCnxns4.TabIndex = 5
        Me.NumCnxns4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumCnxns5
        '
        Me.NumCnxns5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumCnxns5.Location = New System.Drawing.Point(4, 128)
        Me.NumCnxns5.Margin = New System.Windows.Forms.Padding(2)
        Me.NumCnxns5.Name = "NumCnxns5"
        Me.NumCnxns5.Size = New System.Drawing.Size(157, 20)
        Me.NumCnxns5.TabIndex = 6
        Me.NumCnxns5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPI1
        '
        Me.RPI1.AcceptsReturn = True
        Me.RPI1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI1.Location = New System.Drawing.Point(172, 21)
        Me.RPI1.Margin = New System.Windows.Forms.Padding(2)
        Me.RPI1.Name = "RPI1"
        Me.RPI1.Size = New System.Drawing.Size(108, 20)
        Me.RPI1.TabIndex = 7
        Me.RPI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPI2
        '
        Me.RPI2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI2.Location = New System.Drawing.Point(172, 47)
        Me.RPI2.Margin = New System.Windows.Forms.Padding(2)
        Me.RPI2.Name = "RPI2"
        Me.RPI2.Size = New System.Drawing.Size(108, 20)
        Me.RPI2.TabIndex = 8
        Me.RPI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPI3
        '
        Me.RPI3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI3.Location = New System.Drawing.Point(172, 73)
        Me.RPI3.Margin = New System.Windows.Forms.Padding(2)
        Me.RPI3.Name = "RPI3"
        Me.RPI3.Size = New System.Drawing.Size(108, 20)
        Me.RPI3.TabIndex = 9
        Me.RPI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPI4
        '
        Me.RPI4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI4.Location = New System.Drawing.Point(172, 99)
        Me.RPI4.Margin = New System.Windows.Forms.Padding(2)
        Me.RPI4.Name = "RPI4"
        Me.RPI4.Size = New System.Drawing.Size(108, 20)
        Me.RPI4.TabIndex = 10
        Me.RPI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RPI5
        '
        Me.RPI5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RPI5.Location = New System.Drawing.Point(172, 128)
        Me.RPI5.Margin = New System.Windows.Forms.Padding(2)
        Me.RPI5.Name = "RPI5"
        Me.RPI5.Size = New System.Drawing.Size(108, 20)
        Me.RPI5.TabIndex = 11
        Me.RPI5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumCnxns2
        '
        Me.NumCnxns2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumCnxns2.Location = New System.Drawing.Point(4, 47)
        Me.NumCnxns2.Margin = New System.Windows.Forms.Padding(2)
        Me.NumCnxns2.Name = "NumCnxns2"
        Me.NumCnxns2.Size = New System.Drawing.Size(157, 20)
        Me.NumCnxns2.TabIndex = 3
        Me.NumCnxns2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumCnxns1
        '
        Me.NumCnxns1.AcceptsReturn = True
        Me.NumCnxns1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumCnxns1.Location = New System.Drawing.Point(4, 21)
        Me.NumCnxns1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumCnxns1.Name = "NumCnxns1"
        Me.NumCnxns1.Size = New System.Drawing.Size(157, 20)
        Me.NumCnxns1.TabIndex = 2
        Me.NumCnxns1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Number of Connections"
        '
        'loading_ratio
        '
        Me.loading_ratio.AutoEllipsis = True
        Me.loading_ratio.AutoSize = True
        Me.loading_ratio.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loading_ratio.Location = New System.Drawing.Point(12, 8)
        Me.loading_ratio.Name = "loading_ratio"
        Me.loading_ratio.Size = New System.Drawing.Size(701, 153)
        Me.loading_ratio.TabIndex = 38
        Me.loading_ratio.Text = resources.GetString("loading_ratio.Text")
        Me.loading_ratio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 219)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 17)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Select Connection Type"
        '
        'Std_IO_Cnxn_Type
        '
        Me.Std_IO_Cnxn_Type.FormattingEnabled = True
        Me.Std_IO_Cnxn_Type.Items.AddRange(New Object() {"Rack Connection", "Direct Connection", "Produced Tag", "Consumed Tag"})
        Me.Std_IO_Cnxn_Type.Location = New System.Drawing.Point(196, 219)
        Me.Std_IO_Cnxn_Type.Margin = New System.Windows.Forms.Padding(2)
        Me.Std_IO_Cnxn_Type.Name = "Std_IO_Cnxn_Type"
        Me.Std_IO_Cnxn_Type.Size = New System.Drawing.Size(115, 21)
        Me.Std_IO_Cnxn_Type.TabIndex = 39
        '
        'EtherNetStdCnctns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(826, 528)
        Me.Controls.Add(Me.GoBack)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "EtherNetStdCnctns"
        Me.Text = "EtherNet/IP Standard Connection Estimates"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GoBack As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Std_IO_Cnxn_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents loading_ratio As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TotalBW As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CnxnBandwidth As System.Windows.Forms.Label
    Friend WithEvents RPI1 As System.Windows.Forms.TextBox
    Friend WithEvents RPI2 As System.Windows.Forms.TextBox
    Friend WithEvents RPI3 As System.Windows.Forms.TextBox
    Friend WithEvents RPI4 As System.Windows.Forms.TextBox
    Friend WithEvents RPI5 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents helpBtn As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumCnxns3 As System.Windows.Forms.TextBox
    Friend WithEvents NumCnxns4 As System.Windows.Forms.TextBox
    Friend WithEvents NumCnxns5 As System.Windows.Forms.TextBox
    Friend WithEvents NumCnxns2 As System.Windows.Forms.TextBox
    Friend WithEvents NumCnxns1 As System.Windows.Forms.TextBox
End Class
