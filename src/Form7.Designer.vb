<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Pic1label2 = New System.Windows.Forms.Label()
        Me.Pic1label3 = New System.Windows.Forms.Label()
        Me.Pic1label4 = New System.Windows.Forms.Label()
        Me.Pic1label5 = New System.Windows.Forms.Label()
        Me.AceIncud2 = New System.Windows.Forms.NumericUpDown()
        Me.AceIncud3 = New System.Windows.Forms.NumericUpDown()
        Me.AceIncud4 = New System.Windows.Forms.NumericUpDown()
        Me.AceIncud5 = New System.Windows.Forms.NumericUpDown()
        Me.AceIncud6 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Pic1label6 = New System.Windows.Forms.Label()
        Me.AceIncud7 = New System.Windows.Forms.NumericUpDown()
        Me.Pic1label7 = New System.Windows.Forms.Label()
        Me.AceIncud8 = New System.Windows.Forms.NumericUpDown()
        Me.Pic1label8 = New System.Windows.Forms.Label()
        Me.AceIncud9 = New System.Windows.Forms.NumericUpDown()
        Me.Pic1label9 = New System.Windows.Forms.Label()
        Me.AceIncud10 = New System.Windows.Forms.NumericUpDown()
        Me.Pic1label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AceRPMud8 = New System.Windows.Forms.NumericUpDown()
        Me.Pic4Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AceRPMud4 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud7 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud3 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud6 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud2 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud5 = New System.Windows.Forms.NumericUpDown()
        Me.AceRPMud1 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Pic4Label4 = New System.Windows.Forms.Label()
        Me.Pic4Label7 = New System.Windows.Forms.Label()
        Me.Pic4Label3 = New System.Windows.Forms.Label()
        Me.Pic4Label6 = New System.Windows.Forms.Label()
        Me.Pic4Label2 = New System.Windows.Forms.Label()
        Me.Pic4Label5 = New System.Windows.Forms.Label()
        Me.Pic4Label1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AccPumpUse = New System.Windows.Forms.CheckBox()
        Me.照合 = New System.Windows.Forms.Button()
        Me.読込 = New System.Windows.Forms.Button()
        Me.書込 = New System.Windows.Forms.Button()
        Me.接続 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Pic1label1 = New System.Windows.Forms.Label()
        Me.AceIncud1 = New System.Windows.Forms.NumericUpDown()
        CType(Me.AceIncud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceRPMud1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AceIncud1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(188, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "加速ポンプ"
        '
        'Pic1label2
        '
        Me.Pic1label2.AutoSize = True
        Me.Pic1label2.Location = New System.Drawing.Point(70, 225)
        Me.Pic1label2.Name = "Pic1label2"
        Me.Pic1label2.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label2.TabIndex = 0
        Me.Pic1label2.Text = "20"
        '
        'Pic1label3
        '
        Me.Pic1label3.AutoSize = True
        Me.Pic1label3.Location = New System.Drawing.Point(109, 225)
        Me.Pic1label3.Name = "Pic1label3"
        Me.Pic1label3.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label3.TabIndex = 0
        Me.Pic1label3.Text = "30"
        '
        'Pic1label4
        '
        Me.Pic1label4.AutoSize = True
        Me.Pic1label4.Location = New System.Drawing.Point(150, 225)
        Me.Pic1label4.Name = "Pic1label4"
        Me.Pic1label4.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label4.TabIndex = 0
        Me.Pic1label4.Text = "40"
        '
        'Pic1label5
        '
        Me.Pic1label5.AutoSize = True
        Me.Pic1label5.Location = New System.Drawing.Point(191, 225)
        Me.Pic1label5.Name = "Pic1label5"
        Me.Pic1label5.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label5.TabIndex = 0
        Me.Pic1label5.Text = "50"
        '
        'AceIncud2
        '
        Me.AceIncud2.Location = New System.Drawing.Point(60, 240)
        Me.AceIncud2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud2.Name = "AceIncud2"
        Me.AceIncud2.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud2.TabIndex = 2
        Me.AceIncud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceIncud3
        '
        Me.AceIncud3.Location = New System.Drawing.Point(101, 240)
        Me.AceIncud3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud3.Name = "AceIncud3"
        Me.AceIncud3.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud3.TabIndex = 3
        Me.AceIncud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceIncud4
        '
        Me.AceIncud4.Location = New System.Drawing.Point(142, 240)
        Me.AceIncud4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud4.Name = "AceIncud4"
        Me.AceIncud4.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud4.TabIndex = 4
        Me.AceIncud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceIncud5
        '
        Me.AceIncud5.Location = New System.Drawing.Point(183, 240)
        Me.AceIncud5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud5.Name = "AceIncud5"
        Me.AceIncud5.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud5.TabIndex = 5
        Me.AceIncud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceIncud6
        '
        Me.AceIncud6.Location = New System.Drawing.Point(224, 240)
        Me.AceIncud6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud6.Name = "AceIncud6"
        Me.AceIncud6.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud6.TabIndex = 6
        Me.AceIncud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(11, 214)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 10)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(1, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 10)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "100"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(11, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 10)
        Me.Label19.TabIndex = 0
        Me.Label19.Tag = "b"
        Me.Label19.Text = "150"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(1, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 10)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "200"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Button2.Location = New System.Drawing.Point(359, 380)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 23)
        Me.Button2.TabIndex = 500
        Me.Button2.Text = "設定値を保存"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Button1.Location = New System.Drawing.Point(381, 421)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 501
        Me.Button1.Text = "閉じる"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Pic1label6
        '
        Me.Pic1label6.AutoSize = True
        Me.Pic1label6.Location = New System.Drawing.Point(232, 225)
        Me.Pic1label6.Name = "Pic1label6"
        Me.Pic1label6.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label6.TabIndex = 0
        Me.Pic1label6.Text = "60"
        '
        'AceIncud7
        '
        Me.AceIncud7.Location = New System.Drawing.Point(265, 240)
        Me.AceIncud7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud7.Name = "AceIncud7"
        Me.AceIncud7.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud7.TabIndex = 7
        Me.AceIncud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic1label7
        '
        Me.Pic1label7.AutoSize = True
        Me.Pic1label7.Location = New System.Drawing.Point(273, 225)
        Me.Pic1label7.Name = "Pic1label7"
        Me.Pic1label7.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label7.TabIndex = 0
        Me.Pic1label7.Text = "70"
        '
        'AceIncud8
        '
        Me.AceIncud8.Location = New System.Drawing.Point(306, 240)
        Me.AceIncud8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud8.Name = "AceIncud8"
        Me.AceIncud8.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud8.TabIndex = 8
        Me.AceIncud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic1label8
        '
        Me.Pic1label8.AutoSize = True
        Me.Pic1label8.Location = New System.Drawing.Point(313, 225)
        Me.Pic1label8.Name = "Pic1label8"
        Me.Pic1label8.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label8.TabIndex = 0
        Me.Pic1label8.Text = "80"
        '
        'AceIncud9
        '
        Me.AceIncud9.Location = New System.Drawing.Point(347, 240)
        Me.AceIncud9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud9.Name = "AceIncud9"
        Me.AceIncud9.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud9.TabIndex = 9
        Me.AceIncud9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic1label9
        '
        Me.Pic1label9.AutoSize = True
        Me.Pic1label9.Location = New System.Drawing.Point(354, 225)
        Me.Pic1label9.Name = "Pic1label9"
        Me.Pic1label9.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label9.TabIndex = 0
        Me.Pic1label9.Text = "90"
        '
        'AceIncud10
        '
        Me.AceIncud10.Location = New System.Drawing.Point(388, 240)
        Me.AceIncud10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud10.Name = "AceIncud10"
        Me.AceIncud10.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud10.TabIndex = 10
        Me.AceIncud10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic1label10
        '
        Me.Pic1label10.AutoSize = True
        Me.Pic1label10.Location = New System.Drawing.Point(395, 225)
        Me.Pic1label10.Name = "Pic1label10"
        Me.Pic1label10.Size = New System.Drawing.Size(29, 12)
        Me.Pic1label10.TabIndex = 0
        Me.Pic1label10.Text = "100%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "噴射増量量(ms)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(449, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "スロポジ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変化率"
        '
        'AceRPMud8
        '
        Me.AceRPMud8.DecimalPlaces = 2
        Me.AceRPMud8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud8.Location = New System.Drawing.Point(304, 494)
        Me.AceRPMud8.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud8.Name = "AceRPMud8"
        Me.AceRPMud8.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud8.TabIndex = 560
        Me.AceRPMud8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pic4Label8
        '
        Me.Pic4Label8.AccessibleRole = System.Windows.Forms.AccessibleRole.Border
        Me.Pic4Label8.AutoSize = True
        Me.Pic4Label8.Location = New System.Drawing.Point(312, 479)
        Me.Pic4Label8.Name = "Pic4Label8"
        Me.Pic4Label8.Size = New System.Drawing.Size(49, 17)
        Me.Pic4Label8.TabIndex = 559
        Me.Pic4Label8.Text = "8000rpm"
        Me.Pic4Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Pic4Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(328, 453)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 24)
        Me.Label9.TabIndex = 558
        Me.Label9.Text = "エンジン" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "回転数"
        '
        'AceRPMud4
        '
        Me.AceRPMud4.DecimalPlaces = 2
        Me.AceRPMud4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud4.Location = New System.Drawing.Point(140, 494)
        Me.AceRPMud4.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud4.Name = "AceRPMud4"
        Me.AceRPMud4.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud4.TabIndex = 554
        Me.AceRPMud4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud7
        '
        Me.AceRPMud7.DecimalPlaces = 2
        Me.AceRPMud7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud7.Location = New System.Drawing.Point(263, 494)
        Me.AceRPMud7.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud7.Name = "AceRPMud7"
        Me.AceRPMud7.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud7.TabIndex = 557
        Me.AceRPMud7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud3
        '
        Me.AceRPMud3.DecimalPlaces = 2
        Me.AceRPMud3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud3.Location = New System.Drawing.Point(99, 494)
        Me.AceRPMud3.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud3.Name = "AceRPMud3"
        Me.AceRPMud3.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud3.TabIndex = 553
        Me.AceRPMud3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud6
        '
        Me.AceRPMud6.DecimalPlaces = 2
        Me.AceRPMud6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud6.Location = New System.Drawing.Point(222, 494)
        Me.AceRPMud6.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud6.Name = "AceRPMud6"
        Me.AceRPMud6.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud6.TabIndex = 556
        Me.AceRPMud6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud2
        '
        Me.AceRPMud2.DecimalPlaces = 2
        Me.AceRPMud2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud2.Location = New System.Drawing.Point(58, 494)
        Me.AceRPMud2.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud2.Name = "AceRPMud2"
        Me.AceRPMud2.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud2.TabIndex = 552
        Me.AceRPMud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud5
        '
        Me.AceRPMud5.DecimalPlaces = 2
        Me.AceRPMud5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud5.Location = New System.Drawing.Point(181, 494)
        Me.AceRPMud5.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud5.Name = "AceRPMud5"
        Me.AceRPMud5.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud5.TabIndex = 555
        Me.AceRPMud5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AceRPMud1
        '
        Me.AceRPMud1.DecimalPlaces = 2
        Me.AceRPMud1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.AceRPMud1.Location = New System.Drawing.Point(17, 494)
        Me.AceRPMud1.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AceRPMud1.Name = "AceRPMud1"
        Me.AceRPMud1.Size = New System.Drawing.Size(40, 19)
        Me.AceRPMud1.TabIndex = 551
        Me.AceRPMud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(143, 279)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 12)
        Me.Label10.TabIndex = 549
        Me.Label10.Text = "加速ポンプ補正"
        '
        'Pic4Label4
        '
        Me.Pic4Label4.AutoSize = True
        Me.Pic4Label4.Location = New System.Drawing.Point(149, 479)
        Me.Pic4Label4.Name = "Pic4Label4"
        Me.Pic4Label4.Size = New System.Drawing.Size(29, 12)
        Me.Pic4Label4.TabIndex = 548
        Me.Pic4Label4.Text = "4000"
        '
        'Pic4Label7
        '
        Me.Pic4Label7.AccessibleRole = System.Windows.Forms.AccessibleRole.Border
        Me.Pic4Label7.AutoSize = True
        Me.Pic4Label7.Location = New System.Drawing.Point(271, 479)
        Me.Pic4Label7.Name = "Pic4Label7"
        Me.Pic4Label7.Size = New System.Drawing.Size(29, 17)
        Me.Pic4Label7.TabIndex = 540
        Me.Pic4Label7.Text = "7000"
        Me.Pic4Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Pic4Label7.UseCompatibleTextRendering = True
        '
        'Pic4Label3
        '
        Me.Pic4Label3.AutoSize = True
        Me.Pic4Label3.Location = New System.Drawing.Point(107, 479)
        Me.Pic4Label3.Name = "Pic4Label3"
        Me.Pic4Label3.Size = New System.Drawing.Size(29, 17)
        Me.Pic4Label3.TabIndex = 541
        Me.Pic4Label3.Text = "3000"
        Me.Pic4Label3.UseCompatibleTextRendering = True
        '
        'Pic4Label6
        '
        Me.Pic4Label6.AutoSize = True
        Me.Pic4Label6.Location = New System.Drawing.Point(231, 479)
        Me.Pic4Label6.Name = "Pic4Label6"
        Me.Pic4Label6.Size = New System.Drawing.Size(29, 12)
        Me.Pic4Label6.TabIndex = 536
        Me.Pic4Label6.Tag = "1"
        Me.Pic4Label6.Text = "6000"
        '
        'Pic4Label2
        '
        Me.Pic4Label2.AutoSize = True
        Me.Pic4Label2.Location = New System.Drawing.Point(67, 479)
        Me.Pic4Label2.Name = "Pic4Label2"
        Me.Pic4Label2.Size = New System.Drawing.Size(29, 12)
        Me.Pic4Label2.TabIndex = 537
        Me.Pic4Label2.Text = "2000"
        '
        'Pic4Label5
        '
        Me.Pic4Label5.AutoSize = True
        Me.Pic4Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Pic4Label5.Location = New System.Drawing.Point(190, 479)
        Me.Pic4Label5.Name = "Pic4Label5"
        Me.Pic4Label5.Size = New System.Drawing.Size(29, 12)
        Me.Pic4Label5.TabIndex = 538
        Me.Pic4Label5.Text = "5000"
        '
        'Pic4Label1
        '
        Me.Pic4Label1.AutoSize = True
        Me.Pic4Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Pic4Label1.Location = New System.Drawing.Point(28, 479)
        Me.Pic4Label1.Name = "Pic4Label1"
        Me.Pic4Label1.Size = New System.Drawing.Size(29, 12)
        Me.Pic4Label1.TabIndex = 545
        Me.Pic4Label1.Text = "1000"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 279)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 12)
        Me.Label35.TabIndex = 546
        Me.Label35.Text = "噴射補正"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(13, 338)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 12)
        Me.Label36.TabIndex = 547
        Me.Label36.Text = "0.75"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 381)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 12)
        Me.Label37.TabIndex = 542
        Me.Label37.Text = "0.5"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(13, 425)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 12)
        Me.Label38.TabIndex = 543
        Me.Label38.Text = "0.25"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(20, 292)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(17, 12)
        Me.Label39.TabIndex = 544
        Me.Label39.Text = "x1"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(25, 469)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(11, 12)
        Me.Label40.TabIndex = 539
        Me.Label40.Text = "0"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(37, 296)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(289, 180)
        Me.PictureBox4.TabIndex = 550
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(37, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(408, 180)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(1, 173)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 10)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "50"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AccPumpUse
        '
        Me.AccPumpUse.AutoSize = True
        Me.AccPumpUse.Location = New System.Drawing.Point(340, 309)
        Me.AccPumpUse.Name = "AccPumpUse"
        Me.AccPumpUse.Size = New System.Drawing.Size(152, 16)
        Me.AccPumpUse.TabIndex = 561
        Me.AccPumpUse.Text = "加速ポンプ機能を使用する"
        Me.AccPumpUse.UseVisualStyleBackColor = True
        '
        '照合
        '
        Me.照合.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.照合.BackColor = System.Drawing.Color.Gray
        Me.照合.Enabled = False
        Me.照合.Location = New System.Drawing.Point(531, 151)
        Me.照合.Name = "照合"
        Me.照合.Size = New System.Drawing.Size(76, 34)
        Me.照合.TabIndex = 565
        Me.照合.Text = "照合.."
        Me.照合.UseVisualStyleBackColor = False
        '
        '読込
        '
        Me.読込.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.読込.BackColor = System.Drawing.Color.Gray
        Me.読込.Enabled = False
        Me.読込.Location = New System.Drawing.Point(531, 67)
        Me.読込.Name = "読込"
        Me.読込.Size = New System.Drawing.Size(76, 34)
        Me.読込.TabIndex = 563
        Me.読込.Text = "読込"
        Me.読込.UseVisualStyleBackColor = False
        '
        '書込
        '
        Me.書込.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.書込.BackColor = System.Drawing.Color.Gray
        Me.書込.Enabled = False
        Me.書込.Location = New System.Drawing.Point(531, 109)
        Me.書込.Name = "書込"
        Me.書込.Size = New System.Drawing.Size(76, 34)
        Me.書込.TabIndex = 564
        Me.書込.Text = "書込.."
        Me.書込.UseVisualStyleBackColor = False
        '
        '接続
        '
        Me.接続.AccessibleDescription = ""
        Me.接続.AccessibleName = ""
        Me.接続.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.接続.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.接続.BackColor = System.Drawing.Color.Gray
        Me.接続.Enabled = False
        Me.接続.Location = New System.Drawing.Point(531, 26)
        Me.接続.Name = "接続"
        Me.接続.Size = New System.Drawing.Size(76, 34)
        Me.接続.TabIndex = 562
        Me.接続.Text = "接続"
        Me.接続.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(531, 198)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 34)
        Me.Button3.TabIndex = 566
        Me.Button3.Text = "b"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(531, 240)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(76, 34)
        Me.Button4.TabIndex = 567
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Pic1label1
        '
        Me.Pic1label1.AutoSize = True
        Me.Pic1label1.Location = New System.Drawing.Point(33, 225)
        Me.Pic1label1.Name = "Pic1label1"
        Me.Pic1label1.Size = New System.Drawing.Size(17, 12)
        Me.Pic1label1.TabIndex = 0
        Me.Pic1label1.Text = "10"
        '
        'AceIncud1
        '
        Me.AceIncud1.Location = New System.Drawing.Point(19, 240)
        Me.AceIncud1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.AceIncud1.Name = "AceIncud1"
        Me.AceIncud1.Size = New System.Drawing.Size(40, 19)
        Me.AceIncud1.TabIndex = 1
        Me.AceIncud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 511)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.照合)
        Me.Controls.Add(Me.読込)
        Me.Controls.Add(Me.書込)
        Me.Controls.Add(Me.接続)
        Me.Controls.Add(Me.AccPumpUse)
        Me.Controls.Add(Me.AceRPMud8)
        Me.Controls.Add(Me.Pic4Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AceRPMud4)
        Me.Controls.Add(Me.AceRPMud7)
        Me.Controls.Add(Me.AceRPMud3)
        Me.Controls.Add(Me.AceRPMud6)
        Me.Controls.Add(Me.AceRPMud2)
        Me.Controls.Add(Me.AceRPMud5)
        Me.Controls.Add(Me.AceRPMud1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Pic4Label4)
        Me.Controls.Add(Me.Pic4Label7)
        Me.Controls.Add(Me.Pic4Label3)
        Me.Controls.Add(Me.Pic4Label6)
        Me.Controls.Add(Me.Pic4Label2)
        Me.Controls.Add(Me.Pic4Label5)
        Me.Controls.Add(Me.Pic4Label1)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AceIncud10)
        Me.Controls.Add(Me.AceIncud9)
        Me.Controls.Add(Me.AceIncud8)
        Me.Controls.Add(Me.AceIncud7)
        Me.Controls.Add(Me.AceIncud6)
        Me.Controls.Add(Me.AceIncud5)
        Me.Controls.Add(Me.AceIncud4)
        Me.Controls.Add(Me.AceIncud3)
        Me.Controls.Add(Me.AceIncud2)
        Me.Controls.Add(Me.AceIncud1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Pic1label10)
        Me.Controls.Add(Me.Pic1label9)
        Me.Controls.Add(Me.Pic1label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Pic1label7)
        Me.Controls.Add(Me.Pic1label6)
        Me.Controls.Add(Me.Pic1label5)
        Me.Controls.Add(Me.Pic1label4)
        Me.Controls.Add(Me.Pic1label3)
        Me.Controls.Add(Me.Pic1label2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Pic1label1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form7"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "加速設定"
        CType(Me.AceIncud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceRPMud1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AceIncud1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1label2 As System.Windows.Forms.Label
    Friend WithEvents Pic1label3 As System.Windows.Forms.Label
    Friend WithEvents Pic1label4 As System.Windows.Forms.Label
    Friend WithEvents Pic1label5 As System.Windows.Forms.Label
    Friend WithEvents AceIncud2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceIncud3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceIncud4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceIncud5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceIncud6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Pic1label6 As System.Windows.Forms.Label
    Friend WithEvents AceIncud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Pic1label7 As System.Windows.Forms.Label
    Friend WithEvents AceIncud8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Pic1label8 As System.Windows.Forms.Label
    Friend WithEvents AceIncud9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Pic1label9 As System.Windows.Forms.Label
    Friend WithEvents AceIncud10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Pic1label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AceRPMud8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Pic4Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents AceRPMud4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AceRPMud1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label4 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label7 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label3 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label6 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label2 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label5 As System.Windows.Forms.Label
    Friend WithEvents Pic4Label1 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AccPumpUse As System.Windows.Forms.CheckBox
    Friend WithEvents 照合 As System.Windows.Forms.Button
    Friend WithEvents 読込 As System.Windows.Forms.Button
    Friend WithEvents 書込 As System.Windows.Forms.Button
    Friend WithEvents 接続 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Pic1label1 As System.Windows.Forms.Label
    Friend WithEvents AceIncud1 As System.Windows.Forms.NumericUpDown
End Class
