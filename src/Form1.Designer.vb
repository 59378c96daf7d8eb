<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.ButtonEnter = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.CheckBox16bit = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNoBack = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonWindow = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFullScreen = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TrackBarBGM = New System.Windows.Forms.TrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBarSE = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBarBGM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBarSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonEnter
        '
        Me.ButtonEnter.Location = New System.Drawing.Point(45, 386)
        Me.ButtonEnter.Name = "ButtonEnter"
        Me.ButtonEnter.Size = New System.Drawing.Size(90, 30)
        Me.ButtonEnter.TabIndex = 0
        Me.ButtonEnter.Text = "更新"
        Me.ButtonEnter.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(153, 386)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(90, 30)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'CheckBox16bit
        '
        Me.CheckBox16bit.AutoSize = True
        Me.CheckBox16bit.Location = New System.Drawing.Point(18, 26)
        Me.CheckBox16bit.Name = "CheckBox16bit"
        Me.CheckBox16bit.Size = New System.Drawing.Size(165, 16)
        Me.CheckBox16bit.TabIndex = 2
        Me.CheckBox16bit.Text = "テクスチャを低階調で表現する"
        Me.CheckBox16bit.UseVisualStyleBackColor = True
        '
        'CheckBoxNoBack
        '
        Me.CheckBoxNoBack.AutoSize = True
        Me.CheckBoxNoBack.Location = New System.Drawing.Point(18, 55)
        Me.CheckBoxNoBack.Name = "CheckBoxNoBack"
        Me.CheckBoxNoBack.Size = New System.Drawing.Size(227, 16)
        Me.CheckBoxNoBack.TabIndex = 3
        Me.CheckBoxNoBack.Text = "背景画像と一部のエフェクトを非表示にする"
        Me.CheckBoxNoBack.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxNoBack)
        Me.GroupBox1.Controls.Add(Me.CheckBox16bit)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 282)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 87)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "動作軽量化オプション"
        '
        'RadioButtonWindow
        '
        Me.RadioButtonWindow.AutoSize = True
        Me.RadioButtonWindow.Checked = True
        Me.RadioButtonWindow.Location = New System.Drawing.Point(40, 23)
        Me.RadioButtonWindow.Name = "RadioButtonWindow"
        Me.RadioButtonWindow.Size = New System.Drawing.Size(68, 16)
        Me.RadioButtonWindow.TabIndex = 5
        Me.RadioButtonWindow.TabStop = True
        Me.RadioButtonWindow.Text = "ウインドウ"
        Me.RadioButtonWindow.UseVisualStyleBackColor = True
        '
        'RadioButtonFullScreen
        '
        Me.RadioButtonFullScreen.AutoSize = True
        Me.RadioButtonFullScreen.Location = New System.Drawing.Point(137, 23)
        Me.RadioButtonFullScreen.Name = "RadioButtonFullScreen"
        Me.RadioButtonFullScreen.Size = New System.Drawing.Size(84, 16)
        Me.RadioButtonFullScreen.TabIndex = 6
        Me.RadioButtonFullScreen.Text = "フルスクリーン"
        Me.RadioButtonFullScreen.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.RadioButtonFullScreen)
        Me.GroupBox2.Controls.Add(Me.RadioButtonWindow)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 51)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ウインドウモード"
        '
        'TrackBarBGM
        '
        Me.TrackBarBGM.LargeChange = 1
        Me.TrackBarBGM.Location = New System.Drawing.Point(87, 18)
        Me.TrackBarBGM.Name = "TrackBarBGM"
        Me.TrackBarBGM.Size = New System.Drawing.Size(137, 45)
        Me.TrackBarBGM.TabIndex = 8
        Me.TrackBarBGM.Value = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.TrackBarSE)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TrackBarBGM)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 148)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(257, 118)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "音量"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(225, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "大"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(225, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "大"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "小"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(70, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "小"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "効果音"
        '
        'TrackBarSE
        '
        Me.TrackBarSE.LargeChange = 1
        Me.TrackBarSE.Location = New System.Drawing.Point(87, 67)
        Me.TrackBarSE.Name = "TrackBarSE"
        Me.TrackBarSE.Size = New System.Drawing.Size(137, 45)
        Me.TrackBarSE.TabIndex = 10
        Me.TrackBarSE.Value = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "BGM"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.RadioButton20)
        Me.GroupBox4.Controls.Add(Me.RadioButton30)
        Me.GroupBox4.Controls.Add(Me.RadioButton60)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 82)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(258, 51)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "描画回数"
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(172, 23)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton20.TabIndex = 7
        Me.RadioButton20.Text = "20FPS"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(102, 23)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton30.TabIndex = 6
        Me.RadioButton30.Text = "30FPS"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Checked = True
        Me.RadioButton60.Location = New System.Drawing.Point(32, 23)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(56, 16)
        Me.RadioButton60.TabIndex = 5
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.Text = "60FPS"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 430)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonEnter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FIGHTING RAVEN 追加設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrackBarBGM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrackBarSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonEnter As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents CheckBox16bit As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNoBack As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonWindow As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFullScreen As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBarBGM As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TrackBarSE As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton

End Class
