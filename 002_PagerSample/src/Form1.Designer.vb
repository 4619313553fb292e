<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lnkNext = New System.Windows.Forms.LinkLabel
        Me.lnkPrev = New System.Windows.Forms.LinkLabel
        Me.lnkLast = New System.Windows.Forms.LinkLabel
        Me.lnkFirst = New System.Windows.Forms.LinkLabel
        Me.pnlMeisai = New System.Windows.Forms.TableLayoutPanel
        Me.btnEdit5 = New System.Windows.Forms.Button
        Me.btnEdit4 = New System.Windows.Forms.Button
        Me.btnEdit3 = New System.Windows.Forms.Button
        Me.btnEdit2 = New System.Windows.Forms.Button
        Me.lblOpen5 = New System.Windows.Forms.Label
        Me.lblOpen4 = New System.Windows.Forms.Label
        Me.lblOpen3 = New System.Windows.Forms.Label
        Me.lblOpen2 = New System.Windows.Forms.Label
        Me.lblTitle5 = New System.Windows.Forms.Label
        Me.lblTitle4 = New System.Windows.Forms.Label
        Me.lblTitle3 = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.lblCreate5 = New System.Windows.Forms.Label
        Me.lblCreate4 = New System.Windows.Forms.Label
        Me.lblCreate3 = New System.Windows.Forms.Label
        Me.lblCreate2 = New System.Windows.Forms.Label
        Me.lblOpen1 = New System.Windows.Forms.Label
        Me.lblCreate1 = New System.Windows.Forms.Label
        Me.lblTitle1 = New System.Windows.Forms.Label
        Me.btnEdit1 = New System.Windows.Forms.Button
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblOffsetBase = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblOffsetEnd = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblOffsetStart = New System.Windows.Forms.Label
        Me.lblDataCount = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnJump = New System.Windows.Forms.Button
        Me.txtPageNo = New System.Windows.Forms.TextBox
        Me.pnlMeisai.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lnkNext
        '
        Me.lnkNext.AutoSize = True
        Me.lnkNext.BackColor = System.Drawing.Color.White
        Me.lnkNext.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkNext.Location = New System.Drawing.Point(464, 22)
        Me.lnkNext.Name = "lnkNext"
        Me.lnkNext.Padding = New System.Windows.Forms.Padding(5)
        Me.lnkNext.Size = New System.Drawing.Size(66, 21)
        Me.lnkNext.TabIndex = 8007
        Me.lnkNext.TabStop = True
        Me.lnkNext.Text = "次の5件 →"
        '
        'lnkPrev
        '
        Me.lnkPrev.AutoSize = True
        Me.lnkPrev.BackColor = System.Drawing.Color.White
        Me.lnkPrev.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkPrev.Location = New System.Drawing.Point(387, 22)
        Me.lnkPrev.Name = "lnkPrev"
        Me.lnkPrev.Padding = New System.Windows.Forms.Padding(5)
        Me.lnkPrev.Size = New System.Drawing.Size(66, 21)
        Me.lnkPrev.TabIndex = 8006
        Me.lnkPrev.TabStop = True
        Me.lnkPrev.Text = "← 前の5件"
        '
        'lnkLast
        '
        Me.lnkLast.AutoSize = True
        Me.lnkLast.BackColor = System.Drawing.Color.White
        Me.lnkLast.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkLast.Location = New System.Drawing.Point(536, 22)
        Me.lnkLast.Name = "lnkLast"
        Me.lnkLast.Padding = New System.Windows.Forms.Padding(5)
        Me.lnkLast.Size = New System.Drawing.Size(27, 21)
        Me.lnkLast.TabIndex = 8008
        Me.lnkLast.TabStop = True
        Me.lnkLast.Text = ">>"
        '
        'lnkFirst
        '
        Me.lnkFirst.AutoSize = True
        Me.lnkFirst.BackColor = System.Drawing.Color.White
        Me.lnkFirst.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkFirst.Location = New System.Drawing.Point(354, 22)
        Me.lnkFirst.Name = "lnkFirst"
        Me.lnkFirst.Padding = New System.Windows.Forms.Padding(5)
        Me.lnkFirst.Size = New System.Drawing.Size(27, 21)
        Me.lnkFirst.TabIndex = 8005
        Me.lnkFirst.TabStop = True
        Me.lnkFirst.Text = "<<"
        '
        'pnlMeisai
        '
        Me.pnlMeisai.BackColor = System.Drawing.Color.FloralWhite
        Me.pnlMeisai.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.pnlMeisai.ColumnCount = 4
        Me.pnlMeisai.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.pnlMeisai.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 243.0!))
        Me.pnlMeisai.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.pnlMeisai.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 108.0!))
        Me.pnlMeisai.Controls.Add(Me.btnEdit5, 3, 4)
        Me.pnlMeisai.Controls.Add(Me.btnEdit4, 3, 3)
        Me.pnlMeisai.Controls.Add(Me.btnEdit3, 3, 2)
        Me.pnlMeisai.Controls.Add(Me.btnEdit2, 3, 1)
        Me.pnlMeisai.Controls.Add(Me.lblOpen5, 2, 4)
        Me.pnlMeisai.Controls.Add(Me.lblOpen4, 2, 3)
        Me.pnlMeisai.Controls.Add(Me.lblOpen3, 2, 2)
        Me.pnlMeisai.Controls.Add(Me.lblOpen2, 2, 1)
        Me.pnlMeisai.Controls.Add(Me.lblTitle5, 1, 4)
        Me.pnlMeisai.Controls.Add(Me.lblTitle4, 1, 3)
        Me.pnlMeisai.Controls.Add(Me.lblTitle3, 1, 2)
        Me.pnlMeisai.Controls.Add(Me.lblTitle2, 1, 1)
        Me.pnlMeisai.Controls.Add(Me.lblCreate5, 0, 4)
        Me.pnlMeisai.Controls.Add(Me.lblCreate4, 0, 3)
        Me.pnlMeisai.Controls.Add(Me.lblCreate3, 0, 2)
        Me.pnlMeisai.Controls.Add(Me.lblCreate2, 0, 1)
        Me.pnlMeisai.Controls.Add(Me.lblOpen1, 2, 0)
        Me.pnlMeisai.Controls.Add(Me.lblCreate1, 0, 0)
        Me.pnlMeisai.Controls.Add(Me.lblTitle1, 1, 0)
        Me.pnlMeisai.Controls.Add(Me.btnEdit1, 3, 0)
        Me.pnlMeisai.Location = New System.Drawing.Point(12, 69)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.RowCount = 5
        Me.pnlMeisai.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.pnlMeisai.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.pnlMeisai.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.pnlMeisai.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.pnlMeisai.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.pnlMeisai.Size = New System.Drawing.Size(556, 142)
        Me.pnlMeisai.TabIndex = 8010
        '
        'btnEdit5
        '
        Me.btnEdit5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEdit5.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit5.Location = New System.Drawing.Point(475, 116)
        Me.btnEdit5.Name = "btnEdit5"
        Me.btnEdit5.Size = New System.Drawing.Size(66, 18)
        Me.btnEdit5.TabIndex = 8014
        Me.btnEdit5.Tag = "0"
        Me.btnEdit5.Text = "編集"
        Me.btnEdit5.UseVisualStyleBackColor = False
        '
        'btnEdit4
        '
        Me.btnEdit4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEdit4.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit4.Location = New System.Drawing.Point(475, 88)
        Me.btnEdit4.Name = "btnEdit4"
        Me.btnEdit4.Size = New System.Drawing.Size(66, 18)
        Me.btnEdit4.TabIndex = 8014
        Me.btnEdit4.Tag = "0"
        Me.btnEdit4.Text = "編集"
        Me.btnEdit4.UseVisualStyleBackColor = False
        '
        'btnEdit3
        '
        Me.btnEdit3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEdit3.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit3.Location = New System.Drawing.Point(475, 60)
        Me.btnEdit3.Name = "btnEdit3"
        Me.btnEdit3.Size = New System.Drawing.Size(66, 18)
        Me.btnEdit3.TabIndex = 8014
        Me.btnEdit3.Tag = "0"
        Me.btnEdit3.Text = "編集"
        Me.btnEdit3.UseVisualStyleBackColor = False
        '
        'btnEdit2
        '
        Me.btnEdit2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEdit2.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit2.Location = New System.Drawing.Point(475, 32)
        Me.btnEdit2.Name = "btnEdit2"
        Me.btnEdit2.Size = New System.Drawing.Size(66, 18)
        Me.btnEdit2.TabIndex = 8014
        Me.btnEdit2.Tag = "0"
        Me.btnEdit2.Text = "編集"
        Me.btnEdit2.UseVisualStyleBackColor = False
        '
        'lblOpen5
        '
        Me.lblOpen5.AutoSize = True
        Me.lblOpen5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOpen5.Location = New System.Drawing.Point(351, 116)
        Me.lblOpen5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOpen5.MinimumSize = New System.Drawing.Size(60, 0)
        Me.lblOpen5.Name = "lblOpen5"
        Me.lblOpen5.Padding = New System.Windows.Forms.Padding(2)
        Me.lblOpen5.Size = New System.Drawing.Size(60, 17)
        Me.lblOpen5.TabIndex = 8015
        Me.lblOpen5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOpen4
        '
        Me.lblOpen4.AutoSize = True
        Me.lblOpen4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOpen4.Location = New System.Drawing.Point(351, 88)
        Me.lblOpen4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOpen4.MinimumSize = New System.Drawing.Size(60, 0)
        Me.lblOpen4.Name = "lblOpen4"
        Me.lblOpen4.Padding = New System.Windows.Forms.Padding(2)
        Me.lblOpen4.Size = New System.Drawing.Size(60, 17)
        Me.lblOpen4.TabIndex = 8015
        Me.lblOpen4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOpen3
        '
        Me.lblOpen3.AutoSize = True
        Me.lblOpen3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOpen3.Location = New System.Drawing.Point(351, 60)
        Me.lblOpen3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOpen3.MinimumSize = New System.Drawing.Size(60, 0)
        Me.lblOpen3.Name = "lblOpen3"
        Me.lblOpen3.Padding = New System.Windows.Forms.Padding(2)
        Me.lblOpen3.Size = New System.Drawing.Size(60, 17)
        Me.lblOpen3.TabIndex = 8015
        Me.lblOpen3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOpen2
        '
        Me.lblOpen2.AutoSize = True
        Me.lblOpen2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOpen2.Location = New System.Drawing.Point(351, 32)
        Me.lblOpen2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOpen2.MinimumSize = New System.Drawing.Size(60, 0)
        Me.lblOpen2.Name = "lblOpen2"
        Me.lblOpen2.Padding = New System.Windows.Forms.Padding(2)
        Me.lblOpen2.Size = New System.Drawing.Size(60, 17)
        Me.lblOpen2.TabIndex = 8015
        Me.lblOpen2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTitle5
        '
        Me.lblTitle5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle5.Location = New System.Drawing.Point(107, 116)
        Me.lblTitle5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Padding = New System.Windows.Forms.Padding(2)
        Me.lblTitle5.Size = New System.Drawing.Size(237, 21)
        Me.lblTitle5.TabIndex = 8013
        '
        'lblTitle4
        '
        Me.lblTitle4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle4.Location = New System.Drawing.Point(107, 88)
        Me.lblTitle4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Padding = New System.Windows.Forms.Padding(2)
        Me.lblTitle4.Size = New System.Drawing.Size(237, 21)
        Me.lblTitle4.TabIndex = 8013
        '
        'lblTitle3
        '
        Me.lblTitle3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle3.Location = New System.Drawing.Point(107, 60)
        Me.lblTitle3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Padding = New System.Windows.Forms.Padding(2)
        Me.lblTitle3.Size = New System.Drawing.Size(237, 21)
        Me.lblTitle3.TabIndex = 8013
        '
        'lblTitle2
        '
        Me.lblTitle2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle2.Location = New System.Drawing.Point(107, 32)
        Me.lblTitle2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Padding = New System.Windows.Forms.Padding(2)
        Me.lblTitle2.Size = New System.Drawing.Size(237, 21)
        Me.lblTitle2.TabIndex = 8013
        '
        'lblCreate5
        '
        Me.lblCreate5.AutoSize = True
        Me.lblCreate5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreate5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCreate5.Location = New System.Drawing.Point(4, 116)
        Me.lblCreate5.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCreate5.Name = "lblCreate5"
        Me.lblCreate5.Padding = New System.Windows.Forms.Padding(2)
        Me.lblCreate5.Size = New System.Drawing.Size(4, 17)
        Me.lblCreate5.TabIndex = 8013
        '
        'lblCreate4
        '
        Me.lblCreate4.AutoSize = True
        Me.lblCreate4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreate4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCreate4.Location = New System.Drawing.Point(4, 88)
        Me.lblCreate4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCreate4.Name = "lblCreate4"
        Me.lblCreate4.Padding = New System.Windows.Forms.Padding(2)
        Me.lblCreate4.Size = New System.Drawing.Size(4, 17)
        Me.lblCreate4.TabIndex = 8013
        '
        'lblCreate3
        '
        Me.lblCreate3.AutoSize = True
        Me.lblCreate3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreate3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCreate3.Location = New System.Drawing.Point(4, 60)
        Me.lblCreate3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCreate3.Name = "lblCreate3"
        Me.lblCreate3.Padding = New System.Windows.Forms.Padding(2)
        Me.lblCreate3.Size = New System.Drawing.Size(4, 17)
        Me.lblCreate3.TabIndex = 8013
        '
        'lblCreate2
        '
        Me.lblCreate2.AutoSize = True
        Me.lblCreate2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreate2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCreate2.Location = New System.Drawing.Point(4, 32)
        Me.lblCreate2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCreate2.Name = "lblCreate2"
        Me.lblCreate2.Padding = New System.Windows.Forms.Padding(2)
        Me.lblCreate2.Size = New System.Drawing.Size(4, 17)
        Me.lblCreate2.TabIndex = 8013
        '
        'lblOpen1
        '
        Me.lblOpen1.AutoSize = True
        Me.lblOpen1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOpen1.Location = New System.Drawing.Point(351, 4)
        Me.lblOpen1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOpen1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.lblOpen1.Name = "lblOpen1"
        Me.lblOpen1.Padding = New System.Windows.Forms.Padding(2)
        Me.lblOpen1.Size = New System.Drawing.Size(60, 17)
        Me.lblOpen1.TabIndex = 8014
        Me.lblOpen1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCreate1
        '
        Me.lblCreate1.AutoSize = True
        Me.lblCreate1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreate1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCreate1.Location = New System.Drawing.Point(4, 4)
        Me.lblCreate1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCreate1.Name = "lblCreate1"
        Me.lblCreate1.Padding = New System.Windows.Forms.Padding(2)
        Me.lblCreate1.Size = New System.Drawing.Size(4, 17)
        Me.lblCreate1.TabIndex = 19
        '
        'lblTitle1
        '
        Me.lblTitle1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle1.Location = New System.Drawing.Point(107, 4)
        Me.lblTitle1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Padding = New System.Windows.Forms.Padding(2)
        Me.lblTitle1.Size = New System.Drawing.Size(237, 21)
        Me.lblTitle1.TabIndex = 26
        '
        'btnEdit1
        '
        Me.btnEdit1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnEdit1.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit1.Location = New System.Drawing.Point(475, 4)
        Me.btnEdit1.Name = "btnEdit1"
        Me.btnEdit1.Size = New System.Drawing.Size(66, 18)
        Me.btnEdit1.TabIndex = 8013
        Me.btnEdit1.Tag = "0"
        Me.btnEdit1.Text = "編集"
        Me.btnEdit1.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 243.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label87, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label16, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(12, 46)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(556, 25)
        Me.TableLayoutPanel6.TabIndex = 8009
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(4, 4)
        Me.Label87.Margin = New System.Windows.Forms.Padding(3)
        Me.Label87.Name = "Label87"
        Me.Label87.Padding = New System.Windows.Forms.Padding(2)
        Me.Label87.Size = New System.Drawing.Size(89, 17)
        Me.Label87.TabIndex = 19
        Me.Label87.Text = "レコード作成日"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(107, 4)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.MinimumSize = New System.Drawing.Size(230, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(2)
        Me.Label16.Size = New System.Drawing.Size(230, 17)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "タイトル"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(457, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.MinimumSize = New System.Drawing.Size(90, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(90, 17)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "編集"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(351, 4)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3)
        Me.Label22.MinimumSize = New System.Drawing.Size(90, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(2)
        Me.Label22.Size = New System.Drawing.Size(90, 17)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "掲載フラグ"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOffsetBase
        '
        Me.lblOffsetBase.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOffsetBase.Location = New System.Drawing.Point(302, 22)
        Me.lblOffsetBase.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOffsetBase.Name = "lblOffsetBase"
        Me.lblOffsetBase.Padding = New System.Windows.Forms.Padding(3)
        Me.lblOffsetBase.Size = New System.Drawing.Size(46, 20)
        Me.lblOffsetBase.TabIndex = 8011
        Me.lblOffsetBase.Tag = ""
        Me.lblOffsetBase.Text = "0"
        Me.lblOffsetBase.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblOffsetBase.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOffsetEnd, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOffsetStart, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDataCount, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(284, 24)
        Me.TableLayoutPanel1.TabIndex = 8012
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(217, 3)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(3)
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.TabIndex = 1002
        Me.Label9.Text = "件表示"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOffsetEnd
        '
        Me.lblOffsetEnd.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblOffsetEnd.AutoSize = True
        Me.lblOffsetEnd.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOffsetEnd.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblOffsetEnd.Location = New System.Drawing.Point(169, 6)
        Me.lblOffsetEnd.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOffsetEnd.Name = "lblOffsetEnd"
        Me.lblOffsetEnd.Size = New System.Drawing.Size(0, 11)
        Me.lblOffsetEnd.TabIndex = 1004
        Me.lblOffsetEnd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(143, 3)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(3)
        Me.Label10.Size = New System.Drawing.Size(20, 17)
        Me.Label10.TabIndex = 1002
        Me.Label10.Text = "～"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblOffsetStart
        '
        Me.lblOffsetStart.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblOffsetStart.AutoSize = True
        Me.lblOffsetStart.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOffsetStart.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblOffsetStart.Location = New System.Drawing.Point(137, 6)
        Me.lblOffsetStart.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOffsetStart.Name = "lblOffsetStart"
        Me.lblOffsetStart.Size = New System.Drawing.Size(0, 11)
        Me.lblOffsetStart.TabIndex = 1003
        Me.lblOffsetStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataCount
        '
        Me.lblDataCount.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblDataCount.AutoSize = True
        Me.lblDataCount.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDataCount.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lblDataCount.Location = New System.Drawing.Point(51, 6)
        Me.lblDataCount.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDataCount.Name = "lblDataCount"
        Me.lblDataCount.Size = New System.Drawing.Size(0, 11)
        Me.lblDataCount.TabIndex = 1002
        Me.lblDataCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label11.Location = New System.Drawing.Point(57, 3)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(3)
        Me.Label11.Size = New System.Drawing.Size(33, 17)
        Me.Label11.TabIndex = 1001
        Me.Label11.Text = "件中"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.btnUpdate.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(486, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(66, 18)
        Me.btnUpdate.TabIndex = 8014
        Me.btnUpdate.Tag = "0"
        Me.btnUpdate.Text = "再表示"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnJump
        '
        Me.btnJump.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnJump.BackColor = System.Drawing.SystemColors.Control
        Me.btnJump.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnJump.Location = New System.Drawing.Point(363, 4)
        Me.btnJump.Name = "btnJump"
        Me.btnJump.Size = New System.Drawing.Size(66, 18)
        Me.btnJump.TabIndex = 8015
        Me.btnJump.Tag = "0"
        Me.btnJump.Text = "ページ表示"
        Me.btnJump.UseVisualStyleBackColor = False
        '
        'txtPageNo
        '
        Me.txtPageNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPageNo.Location = New System.Drawing.Point(325, 3)
        Me.txtPageNo.MaxLength = 5
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Size = New System.Drawing.Size(37, 19)
        Me.txtPageNo.TabIndex = 8016
        Me.txtPageNo.Text = "1"
        Me.txtPageNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(582, 224)
        Me.Controls.Add(Me.txtPageNo)
        Me.Controls.Add(Me.btnJump)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblOffsetBase)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.Controls.Add(Me.lnkNext)
        Me.Controls.Add(Me.lnkPrev)
        Me.Controls.Add(Me.lnkLast)
        Me.Controls.Add(Me.lnkFirst)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pagerサンプル"
        Me.pnlMeisai.ResumeLayout(False)
        Me.pnlMeisai.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkNext As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPrev As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLast As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFirst As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMeisai As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCreate1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblOffsetBase As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblOffsetEnd As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblOffsetStart As System.Windows.Forms.Label
    Friend WithEvents lblDataCount As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblOpen1 As System.Windows.Forms.Label
    Friend WithEvents btnEdit1 As System.Windows.Forms.Button
    Friend WithEvents lblCreate5 As System.Windows.Forms.Label
    Friend WithEvents lblCreate4 As System.Windows.Forms.Label
    Friend WithEvents lblCreate3 As System.Windows.Forms.Label
    Friend WithEvents lblCreate2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle5 As System.Windows.Forms.Label
    Friend WithEvents lblTitle4 As System.Windows.Forms.Label
    Friend WithEvents lblTitle3 As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblOpen5 As System.Windows.Forms.Label
    Friend WithEvents lblOpen4 As System.Windows.Forms.Label
    Friend WithEvents lblOpen3 As System.Windows.Forms.Label
    Friend WithEvents lblOpen2 As System.Windows.Forms.Label
    Friend WithEvents btnEdit5 As System.Windows.Forms.Button
    Friend WithEvents btnEdit4 As System.Windows.Forms.Button
    Friend WithEvents btnEdit3 As System.Windows.Forms.Button
    Friend WithEvents btnEdit2 As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnJump As System.Windows.Forms.Button
    Friend WithEvents txtPageNo As System.Windows.Forms.TextBox

End Class
