<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.Txt_image_URL = New System.Windows.Forms.TextBox()
        Me.Txt_Title = New System.Windows.Forms.TextBox()
        Me.Txt_description = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Rdb_1_5 = New System.Windows.Forms.RadioButton()
        Me.Rdb_1_4 = New System.Windows.Forms.RadioButton()
        Me.Rdb_1_3 = New System.Windows.Forms.RadioButton()
        Me.Rdb_1_2 = New System.Windows.Forms.RadioButton()
        Me.Rdb_1_1 = New System.Windows.Forms.RadioButton()
        Me.Txt_1_Label = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_1_URL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Rdb_2_5 = New System.Windows.Forms.RadioButton()
        Me.Rdb_2_4 = New System.Windows.Forms.RadioButton()
        Me.Rdb_2_3 = New System.Windows.Forms.RadioButton()
        Me.Rdb_2_2 = New System.Windows.Forms.RadioButton()
        Me.Rdb_2_1 = New System.Windows.Forms.RadioButton()
        Me.Txt_2_Label = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_2_URL = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Rdb_3_5 = New System.Windows.Forms.RadioButton()
        Me.Rdb_3_4 = New System.Windows.Forms.RadioButton()
        Me.Rdb_3_3 = New System.Windows.Forms.RadioButton()
        Me.Rdb_3_2 = New System.Windows.Forms.RadioButton()
        Me.Rdb_3_1 = New System.Windows.Forms.RadioButton()
        Me.Txt_3_Label = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_3_URL = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Rdb_4_5 = New System.Windows.Forms.RadioButton()
        Me.Rdb_4_4 = New System.Windows.Forms.RadioButton()
        Me.Rdb_4_3 = New System.Windows.Forms.RadioButton()
        Me.Rdb_4_2 = New System.Windows.Forms.RadioButton()
        Me.Rdb_4_1 = New System.Windows.Forms.RadioButton()
        Me.Txt_4_Label = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_4_URL = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Rdb_5_5 = New System.Windows.Forms.RadioButton()
        Me.Rdb_5_4 = New System.Windows.Forms.RadioButton()
        Me.Rdb_5_3 = New System.Windows.Forms.RadioButton()
        Me.Rdb_5_2 = New System.Windows.Forms.RadioButton()
        Me.Rdb_5_1 = New System.Windows.Forms.RadioButton()
        Me.Txt_5_Label = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_5_URL = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Txt_View_Title = New System.Windows.Forms.TextBox()
        Me.Txt_View_description = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_Bn_1 = New System.Windows.Forms.Button()
        Me.Btn_Bn_2 = New System.Windows.Forms.Button()
        Me.Btn_Bn_3 = New System.Windows.Forms.Button()
        Me.Btn_Bn_4 = New System.Windows.Forms.Button()
        Me.Btn_Bn_5 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "画像URL"
        '
        'Txt_image_URL
        '
        Me.Txt_image_URL.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_image_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_image_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_image_URL.Location = New System.Drawing.Point(103, 15)
        Me.Txt_image_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_image_URL.Name = "Txt_image_URL"
        Me.Txt_image_URL.Size = New System.Drawing.Size(768, 22)
        Me.Txt_image_URL.TabIndex = 1
        '
        'Txt_Title
        '
        Me.Txt_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_Title.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Txt_Title.Location = New System.Drawing.Point(103, 50)
        Me.Txt_Title.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New System.Drawing.Size(768, 22)
        Me.Txt_Title.TabIndex = 2
        '
        'Txt_description
        '
        Me.Txt_description.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_description.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_description.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Txt_description.Location = New System.Drawing.Point(103, 85)
        Me.Txt_description.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_description.Multiline = True
        Me.Txt_description.Name = "Txt_description"
        Me.Txt_description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_description.Size = New System.Drawing.Size(768, 49)
        Me.Txt_description.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 54)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "商品名"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "商品説明"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Rdb_1_5)
        Me.GroupBox1.Controls.Add(Me.Rdb_1_4)
        Me.GroupBox1.Controls.Add(Me.Rdb_1_3)
        Me.GroupBox1.Controls.Add(Me.Rdb_1_2)
        Me.GroupBox1.Controls.Add(Me.Rdb_1_1)
        Me.GroupBox1.Controls.Add(Me.Txt_1_Label)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Txt_1_URL)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 308)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(858, 90)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "メインバナー"
        '
        'Rdb_1_5
        '
        Me.Rdb_1_5.AutoSize = True
        Me.Rdb_1_5.Location = New System.Drawing.Point(795, 52)
        Me.Rdb_1_5.Name = "Rdb_1_5"
        Me.Rdb_1_5.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_1_5.TabIndex = 12
        Me.Rdb_1_5.TabStop = True
        Me.Rdb_1_5.Text = "Pink"
        Me.Rdb_1_5.UseVisualStyleBackColor = True
        '
        'Rdb_1_4
        '
        Me.Rdb_1_4.AutoSize = True
        Me.Rdb_1_4.Location = New System.Drawing.Point(725, 52)
        Me.Rdb_1_4.Name = "Rdb_1_4"
        Me.Rdb_1_4.Size = New System.Drawing.Size(65, 19)
        Me.Rdb_1_4.TabIndex = 11
        Me.Rdb_1_4.TabStop = True
        Me.Rdb_1_4.Text = "Green"
        Me.Rdb_1_4.UseVisualStyleBackColor = True
        '
        'Rdb_1_3
        '
        Me.Rdb_1_3.AutoSize = True
        Me.Rdb_1_3.Location = New System.Drawing.Point(670, 52)
        Me.Rdb_1_3.Name = "Rdb_1_3"
        Me.Rdb_1_3.Size = New System.Drawing.Size(49, 19)
        Me.Rdb_1_3.TabIndex = 10
        Me.Rdb_1_3.TabStop = True
        Me.Rdb_1_3.Text = "Red"
        Me.Rdb_1_3.UseVisualStyleBackColor = True
        '
        'Rdb_1_2
        '
        Me.Rdb_1_2.AutoSize = True
        Me.Rdb_1_2.Location = New System.Drawing.Point(610, 52)
        Me.Rdb_1_2.Name = "Rdb_1_2"
        Me.Rdb_1_2.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_1_2.TabIndex = 9
        Me.Rdb_1_2.TabStop = True
        Me.Rdb_1_2.Text = "Blue"
        Me.Rdb_1_2.UseVisualStyleBackColor = True
        '
        'Rdb_1_1
        '
        Me.Rdb_1_1.AutoSize = True
        Me.Rdb_1_1.Location = New System.Drawing.Point(534, 52)
        Me.Rdb_1_1.Name = "Rdb_1_1"
        Me.Rdb_1_1.Size = New System.Drawing.Size(73, 19)
        Me.Rdb_1_1.TabIndex = 8
        Me.Rdb_1_1.TabStop = True
        Me.Rdb_1_1.Text = "Orange"
        Me.Rdb_1_1.UseVisualStyleBackColor = True
        '
        'Txt_1_Label
        '
        Me.Txt_1_Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_1_Label.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_1_Label.Location = New System.Drawing.Point(71, 53)
        Me.Txt_1_Label.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_1_Label.Name = "Txt_1_Label"
        Me.Txt_1_Label.Size = New System.Drawing.Size(385, 22)
        Me.Txt_1_Label.TabIndex = 7
        Me.Txt_1_Label.Text = "Amazon"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 56)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "ラベル"
        '
        'Txt_1_URL
        '
        Me.Txt_1_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_1_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_1_URL.Location = New System.Drawing.Point(71, 23)
        Me.Txt_1_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_1_URL.Name = "Txt_1_URL"
        Me.Txt_1_URL.Size = New System.Drawing.Size(776, 22)
        Me.Txt_1_URL.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 26)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "URL"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.Rdb_2_5)
        Me.GroupBox2.Controls.Add(Me.Rdb_2_4)
        Me.GroupBox2.Controls.Add(Me.Rdb_2_3)
        Me.GroupBox2.Controls.Add(Me.Rdb_2_2)
        Me.GroupBox2.Controls.Add(Me.Rdb_2_1)
        Me.GroupBox2.Controls.Add(Me.Txt_2_Label)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Txt_2_URL)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 406)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(858, 90)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "サブ（１）"
        '
        'Rdb_2_5
        '
        Me.Rdb_2_5.AutoSize = True
        Me.Rdb_2_5.Location = New System.Drawing.Point(795, 52)
        Me.Rdb_2_5.Name = "Rdb_2_5"
        Me.Rdb_2_5.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_2_5.TabIndex = 12
        Me.Rdb_2_5.TabStop = True
        Me.Rdb_2_5.Text = "Pink"
        Me.Rdb_2_5.UseVisualStyleBackColor = True
        '
        'Rdb_2_4
        '
        Me.Rdb_2_4.AutoSize = True
        Me.Rdb_2_4.Location = New System.Drawing.Point(725, 52)
        Me.Rdb_2_4.Name = "Rdb_2_4"
        Me.Rdb_2_4.Size = New System.Drawing.Size(65, 19)
        Me.Rdb_2_4.TabIndex = 11
        Me.Rdb_2_4.TabStop = True
        Me.Rdb_2_4.Text = "Green"
        Me.Rdb_2_4.UseVisualStyleBackColor = True
        '
        'Rdb_2_3
        '
        Me.Rdb_2_3.AutoSize = True
        Me.Rdb_2_3.Location = New System.Drawing.Point(670, 52)
        Me.Rdb_2_3.Name = "Rdb_2_3"
        Me.Rdb_2_3.Size = New System.Drawing.Size(49, 19)
        Me.Rdb_2_3.TabIndex = 10
        Me.Rdb_2_3.TabStop = True
        Me.Rdb_2_3.Text = "Red"
        Me.Rdb_2_3.UseVisualStyleBackColor = True
        '
        'Rdb_2_2
        '
        Me.Rdb_2_2.AutoSize = True
        Me.Rdb_2_2.Location = New System.Drawing.Point(610, 52)
        Me.Rdb_2_2.Name = "Rdb_2_2"
        Me.Rdb_2_2.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_2_2.TabIndex = 9
        Me.Rdb_2_2.TabStop = True
        Me.Rdb_2_2.Text = "Blue"
        Me.Rdb_2_2.UseVisualStyleBackColor = True
        '
        'Rdb_2_1
        '
        Me.Rdb_2_1.AutoSize = True
        Me.Rdb_2_1.Location = New System.Drawing.Point(534, 52)
        Me.Rdb_2_1.Name = "Rdb_2_1"
        Me.Rdb_2_1.Size = New System.Drawing.Size(73, 19)
        Me.Rdb_2_1.TabIndex = 8
        Me.Rdb_2_1.TabStop = True
        Me.Rdb_2_1.Text = "Orange"
        Me.Rdb_2_1.UseVisualStyleBackColor = True
        '
        'Txt_2_Label
        '
        Me.Txt_2_Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_2_Label.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_2_Label.Location = New System.Drawing.Point(71, 53)
        Me.Txt_2_Label.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_2_Label.Name = "Txt_2_Label"
        Me.Txt_2_Label.Size = New System.Drawing.Size(385, 22)
        Me.Txt_2_Label.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 56)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ラベル"
        '
        'Txt_2_URL
        '
        Me.Txt_2_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_2_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_2_URL.Location = New System.Drawing.Point(71, 23)
        Me.Txt_2_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_2_URL.Name = "Txt_2_URL"
        Me.Txt_2_URL.Size = New System.Drawing.Size(776, 22)
        Me.Txt_2_URL.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 26)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "URL"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox3.Controls.Add(Me.Rdb_3_5)
        Me.GroupBox3.Controls.Add(Me.Rdb_3_4)
        Me.GroupBox3.Controls.Add(Me.Rdb_3_3)
        Me.GroupBox3.Controls.Add(Me.Rdb_3_2)
        Me.GroupBox3.Controls.Add(Me.Rdb_3_1)
        Me.GroupBox3.Controls.Add(Me.Txt_3_Label)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Txt_3_URL)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(13, 504)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(858, 90)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "サブ（２）"
        '
        'Rdb_3_5
        '
        Me.Rdb_3_5.AutoSize = True
        Me.Rdb_3_5.Location = New System.Drawing.Point(795, 52)
        Me.Rdb_3_5.Name = "Rdb_3_5"
        Me.Rdb_3_5.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_3_5.TabIndex = 12
        Me.Rdb_3_5.TabStop = True
        Me.Rdb_3_5.Text = "Pink"
        Me.Rdb_3_5.UseVisualStyleBackColor = True
        '
        'Rdb_3_4
        '
        Me.Rdb_3_4.AutoSize = True
        Me.Rdb_3_4.Location = New System.Drawing.Point(725, 52)
        Me.Rdb_3_4.Name = "Rdb_3_4"
        Me.Rdb_3_4.Size = New System.Drawing.Size(65, 19)
        Me.Rdb_3_4.TabIndex = 11
        Me.Rdb_3_4.TabStop = True
        Me.Rdb_3_4.Text = "Green"
        Me.Rdb_3_4.UseVisualStyleBackColor = True
        '
        'Rdb_3_3
        '
        Me.Rdb_3_3.AutoSize = True
        Me.Rdb_3_3.Location = New System.Drawing.Point(670, 52)
        Me.Rdb_3_3.Name = "Rdb_3_3"
        Me.Rdb_3_3.Size = New System.Drawing.Size(49, 19)
        Me.Rdb_3_3.TabIndex = 10
        Me.Rdb_3_3.TabStop = True
        Me.Rdb_3_3.Text = "Red"
        Me.Rdb_3_3.UseVisualStyleBackColor = True
        '
        'Rdb_3_2
        '
        Me.Rdb_3_2.AutoSize = True
        Me.Rdb_3_2.Location = New System.Drawing.Point(610, 52)
        Me.Rdb_3_2.Name = "Rdb_3_2"
        Me.Rdb_3_2.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_3_2.TabIndex = 9
        Me.Rdb_3_2.TabStop = True
        Me.Rdb_3_2.Text = "Blue"
        Me.Rdb_3_2.UseVisualStyleBackColor = True
        '
        'Rdb_3_1
        '
        Me.Rdb_3_1.AutoSize = True
        Me.Rdb_3_1.Location = New System.Drawing.Point(534, 52)
        Me.Rdb_3_1.Name = "Rdb_3_1"
        Me.Rdb_3_1.Size = New System.Drawing.Size(73, 19)
        Me.Rdb_3_1.TabIndex = 8
        Me.Rdb_3_1.TabStop = True
        Me.Rdb_3_1.Text = "Orange"
        Me.Rdb_3_1.UseVisualStyleBackColor = True
        '
        'Txt_3_Label
        '
        Me.Txt_3_Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_3_Label.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_3_Label.Location = New System.Drawing.Point(71, 53)
        Me.Txt_3_Label.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_3_Label.Name = "Txt_3_Label"
        Me.Txt_3_Label.Size = New System.Drawing.Size(385, 22)
        Me.Txt_3_Label.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 56)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 15)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "ラベル"
        '
        'Txt_3_URL
        '
        Me.Txt_3_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_3_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_3_URL.Location = New System.Drawing.Point(71, 23)
        Me.Txt_3_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_3_URL.Name = "Txt_3_URL"
        Me.Txt_3_URL.Size = New System.Drawing.Size(776, 22)
        Me.Txt_3_URL.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 26)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "URL"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.Rdb_4_5)
        Me.GroupBox4.Controls.Add(Me.Rdb_4_4)
        Me.GroupBox4.Controls.Add(Me.Rdb_4_3)
        Me.GroupBox4.Controls.Add(Me.Rdb_4_2)
        Me.GroupBox4.Controls.Add(Me.Rdb_4_1)
        Me.GroupBox4.Controls.Add(Me.Txt_4_Label)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Txt_4_URL)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 602)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(858, 90)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "サブ（３）"
        '
        'Rdb_4_5
        '
        Me.Rdb_4_5.AutoSize = True
        Me.Rdb_4_5.Location = New System.Drawing.Point(795, 52)
        Me.Rdb_4_5.Name = "Rdb_4_5"
        Me.Rdb_4_5.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_4_5.TabIndex = 12
        Me.Rdb_4_5.TabStop = True
        Me.Rdb_4_5.Text = "Pink"
        Me.Rdb_4_5.UseVisualStyleBackColor = True
        '
        'Rdb_4_4
        '
        Me.Rdb_4_4.AutoSize = True
        Me.Rdb_4_4.Location = New System.Drawing.Point(725, 52)
        Me.Rdb_4_4.Name = "Rdb_4_4"
        Me.Rdb_4_4.Size = New System.Drawing.Size(65, 19)
        Me.Rdb_4_4.TabIndex = 11
        Me.Rdb_4_4.TabStop = True
        Me.Rdb_4_4.Text = "Green"
        Me.Rdb_4_4.UseVisualStyleBackColor = True
        '
        'Rdb_4_3
        '
        Me.Rdb_4_3.AutoSize = True
        Me.Rdb_4_3.Location = New System.Drawing.Point(670, 52)
        Me.Rdb_4_3.Name = "Rdb_4_3"
        Me.Rdb_4_3.Size = New System.Drawing.Size(49, 19)
        Me.Rdb_4_3.TabIndex = 10
        Me.Rdb_4_3.TabStop = True
        Me.Rdb_4_3.Text = "Red"
        Me.Rdb_4_3.UseVisualStyleBackColor = True
        '
        'Rdb_4_2
        '
        Me.Rdb_4_2.AutoSize = True
        Me.Rdb_4_2.Location = New System.Drawing.Point(610, 52)
        Me.Rdb_4_2.Name = "Rdb_4_2"
        Me.Rdb_4_2.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_4_2.TabIndex = 9
        Me.Rdb_4_2.TabStop = True
        Me.Rdb_4_2.Text = "Blue"
        Me.Rdb_4_2.UseVisualStyleBackColor = True
        '
        'Rdb_4_1
        '
        Me.Rdb_4_1.AutoSize = True
        Me.Rdb_4_1.Location = New System.Drawing.Point(534, 52)
        Me.Rdb_4_1.Name = "Rdb_4_1"
        Me.Rdb_4_1.Size = New System.Drawing.Size(73, 19)
        Me.Rdb_4_1.TabIndex = 8
        Me.Rdb_4_1.TabStop = True
        Me.Rdb_4_1.Text = "Orange"
        Me.Rdb_4_1.UseVisualStyleBackColor = True
        '
        'Txt_4_Label
        '
        Me.Txt_4_Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_4_Label.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_4_Label.Location = New System.Drawing.Point(71, 53)
        Me.Txt_4_Label.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_4_Label.Name = "Txt_4_Label"
        Me.Txt_4_Label.Size = New System.Drawing.Size(385, 22)
        Me.Txt_4_Label.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 56)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "ラベル"
        '
        'Txt_4_URL
        '
        Me.Txt_4_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_4_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_4_URL.Location = New System.Drawing.Point(71, 23)
        Me.Txt_4_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_4_URL.Name = "Txt_4_URL"
        Me.Txt_4_URL.Size = New System.Drawing.Size(776, 22)
        Me.Txt_4_URL.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 26)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "URL"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox5.Controls.Add(Me.Rdb_5_5)
        Me.GroupBox5.Controls.Add(Me.Rdb_5_4)
        Me.GroupBox5.Controls.Add(Me.Rdb_5_3)
        Me.GroupBox5.Controls.Add(Me.Rdb_5_2)
        Me.GroupBox5.Controls.Add(Me.Rdb_5_1)
        Me.GroupBox5.Controls.Add(Me.Txt_5_Label)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Txt_5_URL)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(13, 700)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(858, 90)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "サブ（４）"
        '
        'Rdb_5_5
        '
        Me.Rdb_5_5.AutoSize = True
        Me.Rdb_5_5.Location = New System.Drawing.Point(795, 52)
        Me.Rdb_5_5.Name = "Rdb_5_5"
        Me.Rdb_5_5.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_5_5.TabIndex = 12
        Me.Rdb_5_5.TabStop = True
        Me.Rdb_5_5.Text = "Pink"
        Me.Rdb_5_5.UseVisualStyleBackColor = True
        '
        'Rdb_5_4
        '
        Me.Rdb_5_4.AutoSize = True
        Me.Rdb_5_4.Location = New System.Drawing.Point(725, 52)
        Me.Rdb_5_4.Name = "Rdb_5_4"
        Me.Rdb_5_4.Size = New System.Drawing.Size(65, 19)
        Me.Rdb_5_4.TabIndex = 11
        Me.Rdb_5_4.TabStop = True
        Me.Rdb_5_4.Text = "Green"
        Me.Rdb_5_4.UseVisualStyleBackColor = True
        '
        'Rdb_5_3
        '
        Me.Rdb_5_3.AutoSize = True
        Me.Rdb_5_3.Location = New System.Drawing.Point(670, 52)
        Me.Rdb_5_3.Name = "Rdb_5_3"
        Me.Rdb_5_3.Size = New System.Drawing.Size(49, 19)
        Me.Rdb_5_3.TabIndex = 10
        Me.Rdb_5_3.TabStop = True
        Me.Rdb_5_3.Text = "Red"
        Me.Rdb_5_3.UseVisualStyleBackColor = True
        '
        'Rdb_5_2
        '
        Me.Rdb_5_2.AutoSize = True
        Me.Rdb_5_2.Location = New System.Drawing.Point(610, 52)
        Me.Rdb_5_2.Name = "Rdb_5_2"
        Me.Rdb_5_2.Size = New System.Drawing.Size(57, 19)
        Me.Rdb_5_2.TabIndex = 9
        Me.Rdb_5_2.TabStop = True
        Me.Rdb_5_2.Text = "Blue"
        Me.Rdb_5_2.UseVisualStyleBackColor = True
        '
        'Rdb_5_1
        '
        Me.Rdb_5_1.AutoSize = True
        Me.Rdb_5_1.Location = New System.Drawing.Point(534, 52)
        Me.Rdb_5_1.Name = "Rdb_5_1"
        Me.Rdb_5_1.Size = New System.Drawing.Size(73, 19)
        Me.Rdb_5_1.TabIndex = 8
        Me.Rdb_5_1.TabStop = True
        Me.Rdb_5_1.Text = "Orange"
        Me.Rdb_5_1.UseVisualStyleBackColor = True
        '
        'Txt_5_Label
        '
        Me.Txt_5_Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_5_Label.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Txt_5_Label.Location = New System.Drawing.Point(71, 53)
        Me.Txt_5_Label.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_5_Label.Name = "Txt_5_Label"
        Me.Txt_5_Label.Size = New System.Drawing.Size(385, 22)
        Me.Txt_5_Label.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 56)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 15)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "ラベル"
        '
        'Txt_5_URL
        '
        Me.Txt_5_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_5_URL.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Txt_5_URL.Location = New System.Drawing.Point(71, 23)
        Me.Txt_5_URL.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_5_URL.Name = "Txt_5_URL"
        Me.Txt_5_URL.Size = New System.Drawing.Size(776, 22)
        Me.Txt_5_URL.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 26)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 15)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "URL"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(103, 141)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'Txt_View_Title
        '
        Me.Txt_View_Title.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_View_Title.Enabled = False
        Me.Txt_View_Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_View_Title.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Txt_View_Title.Location = New System.Drawing.Point(270, 142)
        Me.Txt_View_Title.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_View_Title.Name = "Txt_View_Title"
        Me.Txt_View_Title.Size = New System.Drawing.Size(601, 15)
        Me.Txt_View_Title.TabIndex = 14
        '
        'Txt_View_description
        '
        Me.Txt_View_description.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt_View_description.Enabled = False
        Me.Txt_View_description.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_View_description.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Txt_View_description.Location = New System.Drawing.Point(270, 165)
        Me.Txt_View_description.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_View_description.Multiline = True
        Me.Txt_View_description.Name = "Txt_View_description"
        Me.Txt_View_description.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_View_description.Size = New System.Drawing.Size(601, 100)
        Me.Txt_View_description.TabIndex = 15
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 809)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(654, 40)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Katteneテキストデータ発行（クリップボードにコピー＆デスクトップにファイル作成）"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(672, 809)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 40)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "リセット"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 142)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "プレビュー"
        '
        'Btn_Bn_1
        '
        Me.Btn_Bn_1.Location = New System.Drawing.Point(269, 271)
        Me.Btn_Bn_1.Name = "Btn_Bn_1"
        Me.Btn_Bn_1.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Bn_1.TabIndex = 19
        Me.Btn_Bn_1.UseVisualStyleBackColor = True
        Me.Btn_Bn_1.Visible = False
        '
        'Btn_Bn_2
        '
        Me.Btn_Bn_2.Location = New System.Drawing.Point(391, 271)
        Me.Btn_Bn_2.Name = "Btn_Bn_2"
        Me.Btn_Bn_2.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Bn_2.TabIndex = 20
        Me.Btn_Bn_2.UseVisualStyleBackColor = True
        Me.Btn_Bn_2.Visible = False
        '
        'Btn_Bn_3
        '
        Me.Btn_Bn_3.Location = New System.Drawing.Point(513, 271)
        Me.Btn_Bn_3.Name = "Btn_Bn_3"
        Me.Btn_Bn_3.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Bn_3.TabIndex = 21
        Me.Btn_Bn_3.UseVisualStyleBackColor = True
        Me.Btn_Bn_3.Visible = False
        '
        'Btn_Bn_4
        '
        Me.Btn_Bn_4.Location = New System.Drawing.Point(635, 271)
        Me.Btn_Bn_4.Name = "Btn_Bn_4"
        Me.Btn_Bn_4.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Bn_4.TabIndex = 22
        Me.Btn_Bn_4.UseVisualStyleBackColor = True
        Me.Btn_Bn_4.Visible = False
        '
        'Btn_Bn_5
        '
        Me.Btn_Bn_5.Location = New System.Drawing.Point(757, 271)
        Me.Btn_Bn_5.Name = "Btn_Bn_5"
        Me.Btn_Bn_5.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Bn_5.TabIndex = 23
        Me.Btn_Bn_5.UseVisualStyleBackColor = True
        Me.Btn_Bn_5.Visible = False
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(884, 861)
        Me.Controls.Add(Me.Btn_Bn_5)
        Me.Controls.Add(Me.Btn_Bn_4)
        Me.Controls.Add(Me.Btn_Bn_3)
        Me.Controls.Add(Me.Btn_Bn_2)
        Me.Controls.Add(Me.Btn_Bn_1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Txt_View_description)
        Me.Controls.Add(Me.Txt_View_Title)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_description)
        Me.Controls.Add(Me.Txt_Title)
        Me.Controls.Add(Me.Txt_image_URL)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenneLio - kattene text file maker-"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Txt_image_URL As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Title As System.Windows.Forms.TextBox
    Friend WithEvents Txt_description As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdb_1_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_1_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_1_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_1_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_1_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txt_1_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdb_2_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_2_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_2_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_2_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_2_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txt_2_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdb_3_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_3_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_3_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_3_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_3_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_3_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt_3_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdb_4_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_4_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_4_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_4_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_4_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt_4_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Rdb_5_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_5_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_5_3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_5_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Rdb_5_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_5_Label As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txt_5_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Txt_View_Title As System.Windows.Forms.TextBox
    Friend WithEvents Txt_View_description As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Btn_Bn_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Bn_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_Bn_3 As System.Windows.Forms.Button
    Friend WithEvents Btn_Bn_4 As System.Windows.Forms.Button
    Friend WithEvents Btn_Bn_5 As System.Windows.Forms.Button

End Class
