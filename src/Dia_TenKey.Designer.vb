<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_TenKey
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_TenKey))
        Me.btn_7 = New System.Windows.Forms.Button()
        Me.Container1 = New GrapeCity.Win.Input.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.btn_選択 = New System.Windows.Forms.Button()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.cha_Num = New GrapeCity.Win.Input.CharMask()
        Me.btn_Clr = New System.Windows.Forms.Button()
        Me.btn_00 = New System.Windows.Forms.Button()
        Me.btn_0 = New System.Windows.Forms.Button()
        Me.btn_3 = New System.Windows.Forms.Button()
        Me.btn_2 = New System.Windows.Forms.Button()
        Me.btn_1 = New System.Windows.Forms.Button()
        Me.btn_6 = New System.Windows.Forms.Button()
        Me.btn_5 = New System.Windows.Forms.Button()
        Me.btn_4 = New System.Windows.Forms.Button()
        Me.btn_9 = New System.Windows.Forms.Button()
        Me.btn_8 = New System.Windows.Forms.Button()
        Me.Container1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.cha_Num, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_7
        '
        Me.btn_7.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_7.Location = New System.Drawing.Point(26, 118)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(134, 84)
        Me.btn_7.TabIndex = 0
        Me.btn_7.Text = "7"
        Me.btn_7.UseVisualStyleBackColor = True
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.Panel1)
        Me.Container1.Controls.Add(Me.lbl_Message)
        Me.Container1.Controls.Add(Me.cha_Num)
        Me.Container1.Controls.Add(Me.btn_Clr)
        Me.Container1.Controls.Add(Me.btn_00)
        Me.Container1.Controls.Add(Me.btn_0)
        Me.Container1.Controls.Add(Me.btn_3)
        Me.Container1.Controls.Add(Me.btn_2)
        Me.Container1.Controls.Add(Me.btn_1)
        Me.Container1.Controls.Add(Me.btn_6)
        Me.Container1.Controls.Add(Me.btn_5)
        Me.Container1.Controls.Add(Me.btn_4)
        Me.Container1.Controls.Add(Me.btn_9)
        Me.Container1.Controls.Add(Me.btn_8)
        Me.Container1.Controls.Add(Me.btn_7)
        Me.Container1.Location = New System.Drawing.Point(5, 5)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New System.Drawing.Size(661, 506)
        Me.Container1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.btn_閉じる)
        Me.Panel1.Controls.Add(Me.btn_選択)
        Me.Panel1.Location = New System.Drawing.Point(446, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(201, 441)
        Me.Panel1.TabIndex = 36
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_閉じる.Image = CType(resources.GetObject("btn_閉じる.Image"), System.Drawing.Image)
        Me.btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる.Location = New System.Drawing.Point(3, 379)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(190, 50)
        Me.btn_閉じる.TabIndex = 2
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'btn_選択
        '
        Me.btn_選択.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_選択.Image = CType(resources.GetObject("btn_選択.Image"), System.Drawing.Image)
        Me.btn_選択.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_選択.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_選択.Location = New System.Drawing.Point(3, 7)
        Me.btn_選択.Name = "btn_選択"
        Me.btn_選択.Size = New System.Drawing.Size(190, 50)
        Me.btn_選択.TabIndex = 1
        Me.btn_選択.UseVisualStyleBackColor = True
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Message.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lbl_Message.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Message.Location = New System.Drawing.Point(3, 4)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(636, 32)
        Me.lbl_Message.TabIndex = 35
        Me.lbl_Message.Text = "メッセージを表示"
        Me.lbl_Message.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cha_Num
        '
        Me.cha_Num.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cha_Num.CharBoxes = New GrapeCity.Win.Input.CharBoxCollection(New GrapeCity.Win.Input.CharBox() {New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.LiteralBox(True, New System.Drawing.Size(4, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical), ","), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.LiteralBox(True, New System.Drawing.Size(4, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical), ","), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical)), New GrapeCity.Win.Input.InputBox(True, New System.Drawing.Size(17, 16), System.Drawing.Color.Transparent, System.Drawing.Color.Empty, CType(0, GrapeCity.Win.Input.CharBoxStyle), New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.CharBoxBorder(New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder), New GrapeCity.Win.Input.Line(CType(6, GrapeCity.Win.Input.LineStyle), System.Drawing.SystemColors.ActiveBorder)), Nothing, CType(-1, GrapeCity.Win.Input.AlignHorizontal), CType(-1, GrapeCity.Win.Input.AlignVertical))})
        Me.cha_Num.CharBoxHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.cha_Num.CharBoxVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cha_Num.Font = New System.Drawing.Font("Nina", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cha_Num.Format = "#"
        Me.cha_Num.InputDirection = GrapeCity.Win.Input.CharMaskInputDirection.RightToLeft
        Me.cha_Num.Location = New System.Drawing.Point(26, 46)
        Me.cha_Num.Name = "cha_Num"
        Me.cha_Num.Size = New System.Drawing.Size(414, 66)
        Me.cha_Num.TabIndex = 12
        Me.cha_Num.Value = ""
        '
        'btn_Clr
        '
        Me.btn_Clr.Font = New System.Drawing.Font("Nina", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Clr.Location = New System.Drawing.Point(306, 388)
        Me.btn_Clr.Name = "btn_Clr"
        Me.btn_Clr.Size = New System.Drawing.Size(134, 84)
        Me.btn_Clr.TabIndex = 11
        Me.btn_Clr.Text = "クリア"
        Me.btn_Clr.UseVisualStyleBackColor = True
        '
        'btn_00
        '
        Me.btn_00.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_00.Location = New System.Drawing.Point(166, 388)
        Me.btn_00.Name = "btn_00"
        Me.btn_00.Size = New System.Drawing.Size(134, 84)
        Me.btn_00.TabIndex = 10
        Me.btn_00.Text = "00"
        Me.btn_00.UseVisualStyleBackColor = True
        '
        'btn_0
        '
        Me.btn_0.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_0.Location = New System.Drawing.Point(26, 388)
        Me.btn_0.Name = "btn_0"
        Me.btn_0.Size = New System.Drawing.Size(134, 84)
        Me.btn_0.TabIndex = 9
        Me.btn_0.Text = "0"
        Me.btn_0.UseVisualStyleBackColor = True
        '
        'btn_3
        '
        Me.btn_3.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_3.Location = New System.Drawing.Point(306, 298)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(134, 84)
        Me.btn_3.TabIndex = 8
        Me.btn_3.Text = "3"
        Me.btn_3.UseVisualStyleBackColor = True
        '
        'btn_2
        '
        Me.btn_2.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_2.Location = New System.Drawing.Point(166, 298)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(134, 84)
        Me.btn_2.TabIndex = 7
        Me.btn_2.Text = "2"
        Me.btn_2.UseVisualStyleBackColor = True
        '
        'btn_1
        '
        Me.btn_1.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_1.Location = New System.Drawing.Point(26, 298)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(134, 84)
        Me.btn_1.TabIndex = 6
        Me.btn_1.Text = "1"
        Me.btn_1.UseVisualStyleBackColor = True
        '
        'btn_6
        '
        Me.btn_6.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_6.Location = New System.Drawing.Point(306, 208)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(134, 84)
        Me.btn_6.TabIndex = 5
        Me.btn_6.Text = "6"
        Me.btn_6.UseVisualStyleBackColor = True
        '
        'btn_5
        '
        Me.btn_5.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_5.Location = New System.Drawing.Point(166, 208)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(134, 84)
        Me.btn_5.TabIndex = 4
        Me.btn_5.Text = "5"
        Me.btn_5.UseVisualStyleBackColor = True
        '
        'btn_4
        '
        Me.btn_4.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_4.Location = New System.Drawing.Point(26, 208)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(134, 84)
        Me.btn_4.TabIndex = 3
        Me.btn_4.Text = "4"
        Me.btn_4.UseVisualStyleBackColor = True
        '
        'btn_9
        '
        Me.btn_9.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_9.Location = New System.Drawing.Point(306, 118)
        Me.btn_9.Name = "btn_9"
        Me.btn_9.Size = New System.Drawing.Size(134, 84)
        Me.btn_9.TabIndex = 2
        Me.btn_9.Text = "9"
        Me.btn_9.UseVisualStyleBackColor = True
        '
        'btn_8
        '
        Me.btn_8.Font = New System.Drawing.Font("Nina", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_8.Location = New System.Drawing.Point(166, 118)
        Me.btn_8.Name = "btn_8"
        Me.btn_8.Size = New System.Drawing.Size(134, 84)
        Me.btn_8.TabIndex = 1
        Me.btn_8.Text = "8"
        Me.btn_8.UseVisualStyleBackColor = True
        '
        'Dia_TenKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(646, 485)
        Me.Controls.Add(Me.Container1)
        Me.Name = "Dia_TenKey"
        Me.Text = "Form1"
        Me.Container1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.cha_Num, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_7 As System.Windows.Forms.Button
    Friend WithEvents Container1 As GrapeCity.Win.Input.Container
    Friend WithEvents btn_9 As System.Windows.Forms.Button
    Friend WithEvents btn_8 As System.Windows.Forms.Button
    Friend WithEvents btn_Clr As System.Windows.Forms.Button
    Friend WithEvents btn_00 As System.Windows.Forms.Button
    Friend WithEvents btn_0 As System.Windows.Forms.Button
    Friend WithEvents btn_3 As System.Windows.Forms.Button
    Friend WithEvents btn_2 As System.Windows.Forms.Button
    Friend WithEvents btn_1 As System.Windows.Forms.Button
    Friend WithEvents btn_6 As System.Windows.Forms.Button
    Friend WithEvents btn_5 As System.Windows.Forms.Button
    Friend WithEvents btn_4 As System.Windows.Forms.Button
    Friend WithEvents cha_Num As GrapeCity.Win.Input.CharMask
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents btn_選択 As System.Windows.Forms.Button

End Class
