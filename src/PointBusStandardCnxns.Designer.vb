<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PointBusStandardCnxns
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PointBusStandardCnxns))
        Me.GoBack = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RackRPI5 = New System.Windows.Forms.RadioButton()
        Me.RackRPILabel = New System.Windows.Forms.Label()
        Me.RackRPI4 = New System.Windows.Forms.RadioButton()
        Me.RackRPI1 = New System.Windows.Forms.RadioButton()
        Me.RackRPI3 = New System.Windows.Forms.RadioButton()
        Me.RackRPI2 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.DrctPntCnxns5 = New System.Windows.Forms.TextBox()
        Me.DrctPntCnxns4 = New System.Windows.Forms.TextBox()
        Me.DrctPntCnxns3 = New System.Windows.Forms.TextBox()
        Me.DrctPntCnxns2 = New System.Windows.Forms.TextBox()
        Me.DirectRPI5 = New System.Windows.Forms.Label()
        Me.DirectRPI4 = New System.Windows.Forms.Label()
        Me.DirectRPI3 = New System.Windows.Forms.Label()
        Me.DirectRPI2 = New System.Windows.Forms.Label()
        Me.DirectRPI1 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.DirectCnxnCnt1 = New System.Windows.Forms.Label()
        Me.DirectCnxnCnt2 = New System.Windows.Forms.Label()
        Me.DirectCnxnCnt3 = New System.Windows.Forms.Label()
        Me.DirectCnxnCnt4 = New System.Windows.Forms.Label()
        Me.DirectCnxnCnt5 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DirectPointCheck1 = New System.Windows.Forms.CheckBox()
        Me.DirectPointCheck2 = New System.Windows.Forms.CheckBox()
        Me.DirectPointCheck3 = New System.Windows.Forms.CheckBox()
        Me.DirectPointCheck4 = New System.Windows.Forms.CheckBox()
        Me.DirectPointCheck5 = New System.Windows.Forms.CheckBox()
        Me.DrctPntCnxns1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RackNoRadio = New System.Windows.Forms.RadioButton()
        Me.RackYesRadio = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GoBack
        '
        Me.GoBack.Location = New System.Drawing.Point(327, 588)
        Me.GoBack.Name = "GoBack"
        Me.GoBack.Size = New System.Drawing.Size(75, 32)
        Me.GoBack.TabIndex = 41
        Me.GoBack.Text = "Return"
        Me.GoBack.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(11, 584)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 38)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Connection Types Explained"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Location = New System.Drawing.Point(11, 11)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(721, 554)
        Me.Panel1.TabIndex = 42
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RackRPI5)
        Me.Panel4.Controls.Add(Me.RackRPILabel)
        Me.Panel4.Controls.Add(Me.RackRPI4)
        Me.Panel4.Controls.Add(Me.RackRPI1)
        Me.Panel4.Controls.Add(Me.RackRPI3)
        Me.Panel4.Controls.Add(Me.RackRPI2)
        Me.Panel4.Location = New System.Drawing.Point(26, 149)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(657, 67)
        Me.Panel4.TabIndex = 62
        '
        'RackRPI5
        '
        Me.RackRPI5.AutoSize = True
        Me.RackRPI5.Location = New System.Drawing.Point(330, 36)
        Me.RackRPI5.Name = "RackRPI5"
        Me.RackRPI5.Size = New System.Drawing.Size(75, 17)
        Me.RackRPI5.TabIndex = 59
        Me.RackRPI5.TabStop = True
        Me.RackRPI5.Text = "RackRPI5"
        Me.RackRPI5.UseVisualStyleBackColor = True
        '
        'RackRPILabel
        '
        Me.RackRPILabel.AutoSize = True
        Me.RackRPILabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RackRPILabel.Location = New System.Drawing.Point(3, 17)
        Me.RackRPILabel.Name = "RackRPILabel"
        Me.RackRPILabel.Size = New System.Drawing.Size(505, 16)
        Me.RackRPILabel.TabIndex = 53
        Me.RackRPILabel.Text = "Which of the Rack RPIs you configured at the EtherNet/IP bridge do you wish to us" & _
            "e?"
        '
        'RackRPI4
        '
        Me.RackRPI4.AutoSize = True
        Me.RackRPI4.Location = New System.Drawing.Point(249, 36)
        Me.RackRPI4.Name = "RackRPI4"
        Me.RackRPI4.Size = New System.Drawing.Size(75, 17)
        Me.RackRPI4.TabIndex = 58
        Me.RackRPI4.TabStop = True
        Me.RackRPI4.Text = "RackRPI4"
        Me.RackRPI4.UseVisualStyleBackColor = True
        '
        'RackRPI1
        '
        Me.RackRPI1.AutoSize = True
        Me.RackRPI1.Location = New System.Drawing.Point(6, 36)
        Me.RackRPI1.Name = "RackRPI1"
        Me.RackRPI1.Size = New System.Drawing.Size(75, 17)
        Me.RackRPI1.TabIndex = 55
        Me.RackRPI1.TabStop = True
        Me.RackRPI1.Text = "RackRPI1"
        Me.RackRPI1.UseVisualStyleBackColor = True
        '
        'RackRPI3
        '
        Me.RackRPI3.AutoSize = True
        Me.RackRPI3.Location = New System.Drawing.Point(168, 36)
        Me.RackRPI3.Name = "RackRPI3"
        Me.RackRPI3.Size = New System.Drawing.Size(75, 17)
        Me.RackRPI3.TabIndex = 57
        Me.RackRPI3.TabStop = True
        Me.RackRPI3.Text = "RackRPI3"
        Me.RackRPI3.UseVisualStyleBackColor = True
        '
        'RackRPI2
        '
        Me.RackRPI2.AutoSize = True
        Me.RackRPI2.Location = New System.Drawing.Point(87, 36)
        Me.RackRPI2.Name = "RackRPI2"
        Me.RackRPI2.Size = New System.Drawing.Size(75, 17)
        Me.RackRPI2.TabIndex = 56
        Me.RackRPI2.TabStop = True
        Me.RackRPI2.Text = "RackRPI2"
        Me.RackRPI2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Location = New System.Drawing.Point(26, 244)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(661, 283)
        Me.Panel3.TabIndex = 61
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Outset]
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.DrctPntCnxns5, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.DrctPntCnxns4, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.DrctPntCnxns3, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.DrctPntCnxns2, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectRPI5, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectRPI4, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectRPI3, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectRPI2, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectRPI1, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label37, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label38, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectCnxnCnt1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectCnxnCnt2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectCnxnCnt3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectCnxnCnt4, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectCnxnCnt5, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label40, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectPointCheck1, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectPointCheck2, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectPointCheck3, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectPointCheck4, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.DirectPointCheck5, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.DrctPntCnxns1, 3, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(18, 96)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(483, 156)
        Me.TableLayoutPanel4.TabIndex = 56
        '
        'DrctPntCnxns5
        '
        Me.DrctPntCnxns5.Location = New System.Drawing.Point(339, 133)
        Me.DrctPntCnxns5.Name = "DrctPntCnxns5"
        Me.DrctPntCnxns5.Size = New System.Drawing.Size(100, 20)
        Me.DrctPntCnxns5.TabIndex = 23
        '
        'DrctPntCnxns4
        '
        Me.DrctPntCnxns4.Location = New System.Drawing.Point(339, 109)
        Me.DrctPntCnxns4.Name = "DrctPntCnxns4"
        Me.DrctPntCnxns4.Size = New System.Drawing.Size(100, 20)
        Me.DrctPntCnxns4.TabIndex = 22
        '
        'DrctPntCnxns3
        '
        Me.DrctPntCnxns3.Location = New System.Drawing.Point(339, 85)
        Me.DrctPntCnxns3.Name = "DrctPntCnxns3"
        Me.DrctPntCnxns3.Size = New System.Drawing.Size(100, 20)
        Me.DrctPntCnxns3.TabIndex = 21
        '
        'DrctPntCnxns2
        '
        Me.DrctPntCnxns2.Location = New System.Drawing.Point(339, 61)
        Me.DrctPntCnxns2.Name = "DrctPntCnxns2"
        Me.DrctPntCnxns2.Size = New System.Drawing.Size(100, 20)
        Me.DrctPntCnxns2.TabIndex = 20
        '
        'DirectRPI5
        '
        Me.DirectRPI5.AutoSize = True
        Me.DirectRPI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectRPI5.Location = New System.Drawing.Point(139, 130)
        Me.DirectRPI5.Name = "DirectRPI5"
        Me.DirectRPI5.Size = New System.Drawing.Size(72, 16)
        Me.DirectRPI5.TabIndex = 11
        Me.DirectRPI5.Text = "DirectRPI5"
        '
        'DirectRPI4
        '
        Me.DirectRPI4.AutoSize = True
        Me.DirectRPI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectRPI4.Location = New System.Drawing.Point(139, 106)
        Me.DirectRPI4.Name = "DirectRPI4"
        Me.DirectRPI4.Size = New System.Drawing.Size(72, 16)
        Me.DirectRPI4.TabIndex = 10
        Me.DirectRPI4.Text = "DirectRPI4"
        '
        'DirectRPI3
        '
        Me.DirectRPI3.AutoSize = True
        Me.DirectRPI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectRPI3.Location = New System.Drawing.Point(139, 82)
        Me.DirectRPI3.Name = "DirectRPI3"
        Me.DirectRPI3.Size = New System.Drawing.Size(72, 16)
        Me.DirectRPI3.TabIndex = 9
        Me.DirectRPI3.Text = "DirectRPI3"
        '
        'DirectRPI2
        '
        Me.DirectRPI2.AutoSize = True
        Me.DirectRPI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectRPI2.Location = New System.Drawing.Point(139, 58)
        Me.DirectRPI2.Name = "DirectRPI2"
        Me.DirectRPI2.Size = New System.Drawing.Size(72, 16)
        Me.DirectRPI2.TabIndex = 8
        Me.DirectRPI2.Text = "DirectRPI2"
        '
        'DirectRPI1
        '
        Me.DirectRPI1.AutoSize = True
        Me.DirectRPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectRPI1.Location = New System.Drawing.Point(139, 34)
        Me.DirectRPI1.Name = "DirectRPI1"
        Me.DirectRPI1.Size = New System.Drawing.Size(72, 16)
        Me.DirectRPI1.TabIndex = 7
        Me.DirectRPI1.Text = "DirectRPI1"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(138, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 15)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "RPI (in ms)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 2)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(128, 30)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Bridge Configured " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Direct Connections"
        '
        'DirectCnxnCnt1
        '
        Me.DirectCnxnCnt1.AutoSize = True
        Me.DirectCnxnCnt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectCnxnCnt1.Location = New System.Drawing.Point(5, 34)
        Me.DirectCnxnCnt1.Name = "DirectCnxnCnt1"
        Me.DirectCnxnCnt1.Size = New System.Drawing.Size(98, 16)
        Me.DirectCnxnCnt1.TabIndex = 2
        Me.DirectCnxnCnt1.Text = "DirectCnxnCnt1"
        '
        'DirectCnxnCnt2
        '
        Me.DirectCnxnCnt2.AutoSize = True
        Me.DirectCnxnCnt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectCnxnCnt2.Location = New System.Drawing.Point(5, 58)
        Me.DirectCnxnCnt2.Name = "DirectCnxnCnt2"
        Me.DirectCnxnCnt2.Size = New System.Drawing.Size(98, 16)
        Me.DirectCnxnCnt2.TabIndex = 3
        Me.DirectCnxnCnt2.Text = "DirectCnxnCnt2"
        '
        'DirectCnxnCnt3
        '
        Me.DirectCnxnCnt3.AutoSize = True
        Me.DirectCnxnCnt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectCnxnCnt3.Location = New System.Drawing.Point(5, 82)
        Me.DirectCnxnCnt3.Name = "DirectCnxnCnt3"
        Me.DirectCnxnCnt3.Size = New System.Drawing.Size(98, 16)
        Me.DirectCnxnCnt3.TabIndex = 4
        Me.DirectCnxnCnt3.Text = "DirectCnxnCnt3"
        '
        'DirectCnxnCnt4
        '
        Me.DirectCnxnCnt4.AutoSize = True
        Me.DirectCnxnCnt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectCnxnCnt4.Location = New System.Drawing.Point(5, 106)
        Me.DirectCnxnCnt4.Name = "DirectCnxnCnt4"
        Me.DirectCnxnCnt4.Size = New System.Drawing.Size(98, 16)
        Me.DirectCnxnCnt4.TabIndex = 5
        Me.DirectCnxnCnt4.Text = "DirectCnxnCnt4"
        '
        'DirectCnxnCnt5
        '
        Me.DirectCnxnCnt5.AutoSize = True
        Me.DirectCnxnCnt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DirectCnxnCnt5.Location = New System.Drawing.Point(5, 130)
        Me.DirectCnxnCnt5.Name = "DirectCnxnCnt5"
        Me.DirectCnxnCnt5.Size = New System.Drawing.Size(98, 16)
        Me.DirectCnxnCnt5.TabIndex = 6
        Me.DirectCnxnCnt5.Text = "DirectCnxnCnt5"
        '
        'Label39
        '
        Me.Label39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(223, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(109, 30)
        Me.Label39.TabIndex = 12
        Me.Label39.Text = "PointBus Target"
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(338, 2)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(141, 30)
        Me.Label40.TabIndex = 13
        Me.Label40.Text = "Number of PointBus" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Connections"
        '
        'DirectPointCheck1
        '
        Me.DirectPointCheck1.AutoSize = True
        Me.DirectPointCheck1.Location = New System.Drawing.Point(224, 37)
        Me.DirectPointCheck1.Name = "DirectPointCheck1"
        Me.DirectPointCheck1.Size = New System.Drawing.Size(102, 16)
        Me.DirectPointCheck1.TabIndex = 14
        Me.DirectPointCheck1.Text = "PointBus Target"
        Me.DirectPointCheck1.UseVisualStyleBackColor = True
        '
        'DirectPointCheck2
        '
        Me.DirectPointCheck2.AutoSize = True
        Me.DirectPointCheck2.Location = New System.Drawing.Point(224, 61)
        Me.DirectPointCheck2.Name = "DirectPointCheck2"
        Me.DirectPointCheck2.Size = New System.Drawing.Size(102, 16)
        Me.DirectPointCheck2.TabIndex = 15
        Me.DirectPointCheck2.Text = "PointBus Target"
        Me.DirectPointCheck2.UseVisualStyleBackColor = True
        '
        'DirectPointCheck3
        '
        Me.DirectPointCheck3.AutoSize = True
        Me.DirectPointCheck3.Location = New System.Drawing.Point(224, 85)
        Me.DirectPointCheck3.Name = "DirectPointCheck3"
        Me.DirectPointCheck3.Size = New System.Drawing.Size(102, 16)
        Me.DirectPointCheck3.TabIndex = 16
        Me.DirectPointCheck3.Text = "PointBus Target"
        Me.DirectPointCheck3.UseVisualStyleBackColor = True
        '
        'DirectPointCheck4
        '
        Me.DirectPointCheck4.AutoSize = True
        Me.DirectPointCheck4.Location = New System.Drawing.Point(224, 109)
        Me.DirectPointCheck4.Name = "DirectPointCheck4"
        Me.DirectPointCheck4.Size = New System.Drawing.Size(102, 16)
        Me.DirectPointCheck4.TabIndex = 17
        Me.DirectPointCheck4.Text = "PointBus Target"
        Me.DirectPointCheck4.UseVisualStyleBackColor = True
        '
        'DirectPointCheck5
        '
        Me.DirectPointCheck5.AutoSize = True
        Me.DirectPointCheck5.Location = New System.Drawing.Point(224, 133)
        Me.DirectPointCheck5.Name = "DirectPointCheck5"
        Me.DirectPointCheck5.Size = New System.Drawing.Size(102, 17)
        Me.DirectPointCheck5.TabIndex = 18
        Me.DirectPointCheck5.Text = "PointBus Target"
        Me.DirectPointCheck5.UseVisualStyleBackColor = True
        '
        'DrctPntCnxns1
        '
        Me.DrctPntCnxns1.Location = New System.Drawing.Point(339, 37)
        Me.DrctPntCnxns1.Name = "DrctPntCnxns1"
        Me.DrctPntCnxns1.Size = New System.Drawing.Size(100, 20)
        Me.DrctPntCnxns1.TabIndex = 19
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(601, 64)
        Me.Label36.TabIndex = 55
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RackNoRadio)
        Me.Panel2.Controls.Add(Me.RackYesRadio)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Location = New System.Drawing.Point(26, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(657, 48)
        Me.Panel2.TabIndex = 60
        '
        'RackNoRadio
        '
        Me.RackNoRadio.AutoSize = True
        Me.RackNoRadio.Location = New System.Drawing.Point(528, 13)
        Me.RackNoRadio.Name = "RackNoRadio"
        Me.RackNoRadio.Size = New System.Drawing.Size(39, 17)
        Me.RackNoRadio.TabIndex = 52
        Me.RackNoRadio.TabStop = True
        Me.RackNoRadio.Text = "No"
        Me.RackNoRadio.UseVisualStyleBackColor = True
        '
        'RackYesRadio
        '
        Me.RackYesRadio.AutoSize = True
        Me.RackYesRadio.Location = New System.Drawing.Point(479, 13)
        Me.RackYesRadio.Name = "RackYesRadio"
        Me.RackYesRadio.Size = New System.Drawing.Size(43, 17)
        Me.RackYesRadio.TabIndex = 51
        Me.RackYesRadio.TabStop = True
        Me.RackYesRadio.Text = "Yes"
        Me.RackYesRadio.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(409, 16)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "Are you planning to use one of your Rack Connections on PointBus?"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(23, 14)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(632, 48)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = resources.GetString("Label35.Text")
        '
        'PointBusStandardCnxns
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 632)
        Me.Controls.Add(Me.GoBack)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "PointBusStandardCnxns"
        Me.Text = "PointBusStandardCnxns"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GoBack As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DrctPntCnxns5 As System.Windows.Forms.TextBox
    Friend WithEvents DrctPntCnxns4 As System.Windows.Forms.TextBox
    Friend WithEvents DrctPntCnxns3 As System.Windows.Forms.TextBox
    Friend WithEvents DrctPntCnxns2 As System.Windows.Forms.TextBox
    Friend WithEvents DirectRPI5 As System.Windows.Forms.Label
    Friend WithEvents DirectRPI4 As System.Windows.Forms.Label
    Friend WithEvents DirectRPI3 As System.Windows.Forms.Label
    Friend WithEvents DirectRPI2 As System.Windows.Forms.Label
    Friend WithEvents DirectRPI1 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents DirectCnxnCnt1 As System.Windows.Forms.Label
    Friend WithEvents DirectCnxnCnt2 As System.Windows.Forms.Label
    Friend WithEvents DirectCnxnCnt3 As System.Windows.Forms.Label
    Friend WithEvents DirectCnxnCnt4 As System.Windows.Forms.Label
    Friend WithEvents DirectCnxnCnt5 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DirectPointCheck1 As System.Windows.Forms.CheckBox
    Friend WithEvents DirectPointCheck2 As System.Windows.Forms.CheckBox
    Friend WithEvents DirectPointCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents DirectPointCheck4 As System.Windows.Forms.CheckBox
    Friend WithEvents DirectPointCheck5 As System.Windows.Forms.CheckBox
    Friend WithEvents DrctPntCnxns1 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RackRPILabel As System.Windows.Forms.Label
    Friend WithEvents RackNoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RackYesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents RackRPI2 As System.Windows.Forms.RadioButton
    Friend WithEvents RackRPI1 As System.Windows.Forms.RadioButton
    Friend WithEvents RackRPI5 As System.Windows.Forms.RadioButton
    Friend WithEvents RackRPI4 As System.Windows.Forms.RadioButton
    Friend WithEvents RackRPI3 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
