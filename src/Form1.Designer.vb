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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.msw = New System.Windows.Forms.TextBox
        Me.buy = New System.Windows.Forms.LinkLabel
        Me.inquiry = New System.Windows.Forms.LinkLabel
        Me.calculate = New System.Windows.Forms.Button
        Me.ryuushi_syurui_list = New System.Windows.Forms.ComboBox
        Me.d_box = New System.Windows.Forms.TextBox
        Me.Ug_box = New System.Windows.Forms.TextBox
        Me.unit_ramda = New System.Windows.Forms.ComboBox
        Me.roh_box = New System.Windows.Forms.TextBox
        Me.unit_roh = New System.Windows.Forms.ComboBox
        Me.unit_Cp = New System.Windows.Forms.ComboBox
        Me.Cp_box = New System.Windows.Forms.TextBox
        Me.unit_muu = New System.Windows.Forms.ComboBox
        Me.muu_box = New System.Windows.Forms.TextBox
        Me.unit_nuu = New System.Windows.Forms.ComboBox
        Me.nuu_box = New System.Windows.Forms.TextBox
        Me.Pr_box = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'msw
        '
        Me.msw.BackColor = System.Drawing.Color.Cyan
        Me.msw.Location = New System.Drawing.Point(6, 375)
        Me.msw.Multiline = True
        Me.msw.Name = "msw"
        Me.msw.ReadOnly = True
        Me.msw.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.msw.Size = New System.Drawing.Size(352, 71)
        Me.msw.TabIndex = 17
        '
        'buy
        '
        Me.buy.AutoSize = True
        Me.buy.BackColor = System.Drawing.SystemColors.Window
        Me.buy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.buy.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.buy.Location = New System.Drawing.Point(249, 222)
        Me.buy.Name = "buy"
        Me.buy.Size = New System.Drawing.Size(72, 62)
        Me.buy.TabIndex = 16
        Me.buy.TabStop = True
        Me.buy.Text = "「製品版」を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ご希望の方は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "こちら。"
        Me.buy.Visible = False
        '
        'inquiry
        '
        Me.inquiry.AutoSize = True
        Me.inquiry.BackColor = System.Drawing.SystemColors.Window
        Me.inquiry.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.inquiry.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.inquiry.Location = New System.Drawing.Point(214, 297)
        Me.inquiry.Name = "inquiry"
        Me.inquiry.Size = New System.Drawing.Size(144, 62)
        Me.inquiry.TabIndex = 14
        Me.inquiry.TabStop = True
        Me.inquiry.Text = "「こんな機能がほしい!」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「こんな値も計算して欲しい!」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "と思った方は、クリック !!"
        Me.inquiry.Visible = False
        '
        'calculate
        '
        Me.calculate.Font = New System.Drawing.Font("MS UI Gothic", 15.0!)
        Me.calculate.Location = New System.Drawing.Point(217, 58)
        Me.calculate.Name = "calculate"
        Me.calculate.Size = New System.Drawing.Size(104, 50)
        Me.calculate.TabIndex = 2
        Me.calculate.Text = "浮遊速度計算"
        Me.calculate.UseVisualStyleBackColor = True
        '
        'ryuushi_syurui_list
        '
        Me.ryuushi_syurui_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ryuushi_syurui_list.FormattingEnabled = True
        Me.ryuushi_syurui_list.Location = New System.Drawing.Point(78, 236)
        Me.ryuushi_syurui_list.Name = "ryuushi_syurui_list"
        Me.ryuushi_syurui_list.Size = New System.Drawing.Size(121, 20)
        Me.ryuushi_syurui_list.TabIndex = 1
        '
        'd_box
        '
        Me.d_box.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.d_box.Location = New System.Drawing.Point(78, 197)
        Me.d_box.Name = "d_box"
        Me.d_box.Size = New System.Drawing.Size(104, 22)
        Me.d_box.TabIndex = 0
        Me.d_box.Text = "粒子径を入力"
        Me.d_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ug_box
        '
        Me.Ug_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ug_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ug_box.Location = New System.Drawing.Point(90, 58)
        Me.Ug_box.Name = "Ug_box"
        Me.Ug_box.ReadOnly = True
        Me.Ug_box.Size = New System.Drawing.Size(92, 27)
        Me.Ug_box.TabIndex = 3
        Me.Ug_box.Text = "浮遊速度"
        '
        'unit_ramda
        '
        Me.unit_ramda.BackColor = System.Drawing.Color.White
        Me.unit_ramda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.unit_ramda.FormattingEnabled = True
        Me.unit_ramda.Items.AddRange(New Object() {"(Ｗ/ｍ K)"})
        Me.unit_ramda.Location = New System.Drawing.Point(327, 76)
        Me.unit_ramda.Name = "unit_ramda"
        Me.unit_ramda.Size = New System.Drawing.Size(80, 20)
        Me.unit_ramda.TabIndex = 4
        Me.unit_ramda.Visible = False
        '
        'roh_box
        '
        Me.roh_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.roh_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.roh_box.Location = New System.Drawing.Point(223, 115)
        Me.roh_box.Name = "roh_box"
        Me.roh_box.ReadOnly = True
        Me.roh_box.Size = New System.Drawing.Size(100, 27)
        Me.roh_box.TabIndex = 5
        Me.roh_box.Visible = False
        '
        'unit_roh
        '
        Me.unit_roh.BackColor = System.Drawing.Color.White
        Me.unit_roh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.unit_roh.FormattingEnabled = True
        Me.unit_roh.Items.AddRange(New Object() {"(Kg/ｍ^3)"})
        Me.unit_roh.Location = New System.Drawing.Point(327, 115)
        Me.unit_roh.Name = "unit_roh"
        Me.unit_roh.Size = New System.Drawing.Size(80, 20)
        Me.unit_roh.TabIndex = 6
        Me.unit_roh.Visible = False
        '
        'unit_Cp
        '
        Me.unit_Cp.BackColor = System.Drawing.Color.White
        Me.unit_Cp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.unit_Cp.FormattingEnabled = True
        Me.unit_Cp.Items.AddRange(New Object() {"(J/Kg K)"})
        Me.unit_Cp.Location = New System.Drawing.Point(327, 153)
        Me.unit_Cp.Name = "unit_Cp"
        Me.unit_Cp.Size = New System.Drawing.Size(80, 20)
        Me.unit_Cp.TabIndex = 8
        Me.unit_Cp.Visible = False
        '
        'Cp_box
        '
        Me.Cp_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cp_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cp_box.Location = New System.Drawing.Point(223, 153)
        Me.Cp_box.Name = "Cp_box"
        Me.Cp_box.ReadOnly = True
        Me.Cp_box.Size = New System.Drawing.Size(100, 27)
        Me.Cp_box.TabIndex = 7
        Me.Cp_box.Visible = False
        '
        'unit_muu
        '
        Me.unit_muu.BackColor = System.Drawing.Color.White
        Me.unit_muu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.unit_muu.FormattingEnabled = True
        Me.unit_muu.Items.AddRange(New Object() {"(Pa sec)"})
        Me.unit_muu.Location = New System.Drawing.Point(327, 192)
        Me.unit_muu.Name = "unit_muu"
        Me.unit_muu.Size = New System.Drawing.Size(80, 20)
        Me.unit_muu.TabIndex = 10
        Me.unit_muu.Visible = False
        '
        'muu_box
        '
        Me.muu_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.muu_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.muu_box.Location = New System.Drawing.Point(223, 192)
        Me.muu_box.Name = "muu_box"
        Me.muu_box.ReadOnly = True
        Me.muu_box.Size = New System.Drawing.Size(100, 27)
        Me.muu_box.TabIndex = 9
        Me.muu_box.Visible = False
        '
        'unit_nuu
        '
        Me.unit_nuu.BackColor = System.Drawing.Color.White
        Me.unit_nuu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.unit_nuu.FormattingEnabled = True
        Me.unit_nuu.Items.AddRange(New Object() {"(m^2 /sec)"})
        Me.unit_nuu.Location = New System.Drawing.Point(327, 229)
        Me.unit_nuu.Name = "unit_nuu"
        Me.unit_nuu.Size = New System.Drawing.Size(80, 20)
        Me.unit_nuu.TabIndex = 12
        Me.unit_nuu.Visible = False
        '
        'nuu_box
        '
        Me.nuu_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.nuu_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nuu_box.Location = New System.Drawing.Point(223, 229)
        Me.nuu_box.Name = "nuu_box"
        Me.nuu_box.ReadOnly = True
        Me.nuu_box.Size = New System.Drawing.Size(100, 27)
        Me.nuu_box.TabIndex = 11
        Me.nuu_box.Visible = False
        '
        'Pr_box
        '
        Me.Pr_box.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Pr_box.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pr_box.Location = New System.Drawing.Point(223, 267)
        Me.Pr_box.Name = "Pr_box"
        Me.Pr_box.ReadOnly = True
        Me.Pr_box.Size = New System.Drawing.Size(100, 27)
        Me.Pr_box.TabIndex = 13
        Me.Pr_box.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(97, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "(m/sec)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(188, 200)
        Me.Label2.MaximumSize = New System.Drawing.Size(50, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "(μm)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(370, 458)
        Me.Controls.Add(Me.buy)
        Me.Controls.Add(Me.inquiry)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.calculate)
        Me.Controls.Add(Me.msw)
        Me.Controls.Add(Me.Pr_box)
        Me.Controls.Add(Me.unit_nuu)
        Me.Controls.Add(Me.nuu_box)
        Me.Controls.Add(Me.unit_muu)
        Me.Controls.Add(Me.muu_box)
        Me.Controls.Add(Me.unit_Cp)
        Me.Controls.Add(Me.Cp_box)
        Me.Controls.Add(Me.unit_roh)
        Me.Controls.Add(Me.roh_box)
        Me.Controls.Add(Me.unit_ramda)
        Me.Controls.Add(Me.Ug_box)
        Me.Controls.Add(Me.d_box)
        Me.Controls.Add(Me.ryuushi_syurui_list)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(378, 492)
        Me.Name = "Form1"
        Me.Text = "速算 浮遊速度 v.1.0"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msw As System.Windows.Forms.TextBox
    Friend WithEvents buy As System.Windows.Forms.LinkLabel
    Friend WithEvents inquiry As System.Windows.Forms.LinkLabel
    Friend WithEvents calculate As System.Windows.Forms.Button
    Friend WithEvents ryuushi_syurui_list As System.Windows.Forms.ComboBox
    Friend WithEvents d_box As System.Windows.Forms.TextBox
    Friend WithEvents Ug_box As System.Windows.Forms.TextBox
    Friend WithEvents unit_ramda As System.Windows.Forms.ComboBox
    Friend WithEvents roh_box As System.Windows.Forms.TextBox
    Friend WithEvents unit_roh As System.Windows.Forms.ComboBox
    Friend WithEvents unit_Cp As System.Windows.Forms.ComboBox
    Friend WithEvents Cp_box As System.Windows.Forms.TextBox
    Friend WithEvents unit_muu As System.Windows.Forms.ComboBox
    Friend WithEvents muu_box As System.Windows.Forms.TextBox
    Friend WithEvents unit_nuu As System.Windows.Forms.ComboBox
    Friend WithEvents nuu_box As System.Windows.Forms.TextBox
    Friend WithEvents Pr_box As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
