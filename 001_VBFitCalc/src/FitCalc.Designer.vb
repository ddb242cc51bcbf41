<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FitCalc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FitCalc))
        Me.IDC_STATIC1 = New System.Windows.Forms.GroupBox()
        Me.IP_ADDRESS4 = New System.Windows.Forms.TextBox()
        Me.IP_ADDRESS3 = New System.Windows.Forms.TextBox()
        Me.IDC_STATIC30 = New System.Windows.Forms.Label()
        Me.IP_ADDRESS2 = New System.Windows.Forms.TextBox()
        Me.IDC_STATIC29 = New System.Windows.Forms.Label()
        Me.IP_ADDRESS1 = New System.Windows.Forms.TextBox()
        Me.IDC_COMBO_DEVICE_ID = New System.Windows.Forms.ComboBox()
        Me.IDC_COMBO_UNIT_ID = New System.Windows.Forms.ComboBox()
        Me.IDC_COMBO_GROUP_ID = New System.Windows.Forms.ComboBox()
        Me.IDC_STATIC5 = New System.Windows.Forms.Label()
        Me.IDC_STATIC4 = New System.Windows.Forms.Label()
        Me.IDC_STATIC3 = New System.Windows.Forms.Label()
        Me.IDC_STATIC2 = New System.Windows.Forms.Label()
        Me.IDC_STATIC28 = New System.Windows.Forms.Label()
        Me.IDC_STATIC6 = New System.Windows.Forms.GroupBox()
        Me.IDC_EDIT_EXPRESSION = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_ADDRESS = New System.Windows.Forms.TextBox()
        Me.IDC_COMBO_AREA = New System.Windows.Forms.ComboBox()
        Me.IDC_STATIC9 = New System.Windows.Forms.Label()
        Me.IDC_STATIC8 = New System.Windows.Forms.Label()
        Me.IDC_STATIC7 = New System.Windows.Forms.Label()
        Me.IDC_BUTTON_OPEN = New System.Windows.Forms.Button()
        Me.IDC_BUTTON_CLOSE = New System.Windows.Forms.Button()
        Me.IDC_BUTTON_EXIT = New System.Windows.Forms.Button()
        Me.IDC_STATIC10 = New System.Windows.Forms.GroupBox()
        Me.IDC_STATIC11 = New System.Windows.Forms.Label()
        Me.IDC_EDIT_RET = New System.Windows.Forms.TextBox()
        Me.IDC_STATIC12 = New System.Windows.Forms.Label()
        Me.IDC_STATIC13 = New System.Windows.Forms.Label()
        Me.IDC_STATIC14 = New System.Windows.Forms.Label()
        Me.IDC_STATIC15 = New System.Windows.Forms.Label()
        Me.IDC_STATIC16 = New System.Windows.Forms.Label()
        Me.IDC_STATIC17 = New System.Windows.Forms.Label()
        Me.IDC_STATIC18 = New System.Windows.Forms.Label()
        Me.IDC_STATIC19 = New System.Windows.Forms.Label()
        Me.IDC_STATIC20 = New System.Windows.Forms.Label()
        Me.IDC_STATIC21 = New System.Windows.Forms.Label()
        Me.IDC_STATIC22 = New System.Windows.Forms.Label()
        Me.IDC_STATIC23 = New System.Windows.Forms.Label()
        Me.IDC_STATIC24 = New System.Windows.Forms.Label()
        Me.IDC_STATIC25 = New System.Windows.Forms.Label()
        Me.IDC_STATIC26 = New System.Windows.Forms.Label()
        Me.IDC_STATIC27 = New System.Windows.Forms.Label()
        Me.IDC_EDIT_DATA0 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA1 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA2 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA4 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA3 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA5 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA6 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA7 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA8 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA10 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA9 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA11 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA12 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA13 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA14 = New System.Windows.Forms.TextBox()
        Me.IDC_EDIT_DATA15 = New System.Windows.Forms.TextBox()
        Me.IDC_BUTTON_INPUT = New System.Windows.Forms.Button()
        Me.IDC_BUTTON_OUTPUT = New System.Windows.Forms.Button()
        Me.IDC_STATIC1.SuspendLayout()
        Me.IDC_STATIC6.SuspendLayout()
        Me.IDC_STATIC10.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDC_STATIC1
        '
        Me.IDC_STATIC1.Controls.Add(Me.IP_ADDRESS4)
        Me.IDC_STATIC1.Controls.Add(Me.IP_ADDRESS3)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC30)
        Me.IDC_STATIC1.Controls.Add(Me.IP_ADDRESS2)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC29)
        Me.IDC_STATIC1.Controls.Add(Me.IP_ADDRESS1)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_COMBO_DEVICE_ID)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_COMBO_UNIT_ID)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_COMBO_GROUP_ID)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC5)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC4)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC3)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC2)
        Me.IDC_STATIC1.Controls.Add(Me.IDC_STATIC28)
        Me.IDC_STATIC1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_STATIC1.Location = New System.Drawing.Point(20, 11)
        Me.IDC_STATIC1.Name = "IDC_STATIC1"
        Me.IDC_STATIC1.Size = New System.Drawing.Size(230, 133)
        Me.IDC_STATIC1.TabIndex = 0
        Me.IDC_STATIC1.TabStop = False
        Me.IDC_STATIC1.Text = "デバイス"
        '
        'IP_ADDRESS4
        '
        Me.IP_ADDRESS4.Location = New System.Drawing.Point(193, 27)
        Me.IP_ADDRESS4.Name = "IP_ADDRESS4"
        Me.IP_ADDRESS4.Size = New System.Drawing.Size(29, 20)
        Me.IP_ADDRESS4.TabIndex = 4
        '
        'IP_ADDRESS3
        '
        Me.IP_ADDRESS3.Location = New System.Drawing.Point(155, 27)
        Me.IP_ADDRESS3.Name = "IP_ADDRESS3"
        Me.IP_ADDRESS3.Size = New System.Drawing.Size(29, 20)
        Me.IP_ADDRESS3.TabIndex = 3
        '
        'IDC_STATIC30
        '
        Me.IDC_STATIC30.AutoSize = True
        Me.IDC_STATIC30.Location = New System.Drawing.Point(184, 34)
        Me.IDC_STATIC30.Name = "IDC_STATIC30"
        Me.IDC_STATIC30.Size = New System.Drawing.Size(16, 13)
        Me.IDC_STATIC30.TabIndex = 12
        Me.IDC_STATIC30.Text = "．"
        '
        'IP_ADDRESS2
        '
        Me.IP_ADDRESS2.Location = New System.Drawing.Point(117, 27)
        Me.IP_ADDRESS2.Name = "IP_ADDRESS2"
        Me.IP_ADDRESS2.Size = New System.Drawing.Size(29, 20)
        Me.IP_ADDRESS2.TabIndex = 2
        '
        'IDC_STATIC29
        '
        Me.IDC_STATIC29.AutoSize = True
        Me.IDC_STATIC29.Location = New System.Drawing.Point(146, 34)
        Me.IDC_STATIC29.Name = "IDC_STATIC29"
        Me.IDC_STATIC29.Size = New System.Drawing.Size(16, 13)
        Me.IDC_STATIC29.TabIndex = 15
        Me.IDC_STATIC29.Text = "．"
        '
        'IP_ADDRESS1
        '
        Me.IP_ADDRESS1.Location = New System.Drawing.Point(78, 27)
        Me.IP_ADDRESS1.Name = "IP_ADDRESS1"
        Me.IP_ADDRESS1.Size = New System.Drawing.Size(30, 20)
        Me.IP_ADDRESS1.TabIndex = 1
        '
        'IDC_COMBO_DEVICE_ID
        '
        Me.IDC_COMBO_DEVICE_ID.FormattingEnabled = True
        Me.IDC_COMBO_DEVICE_ID.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.IDC_COMBO_DEVICE_ID.Location = New System.Drawing.Point(81, 104)
        Me.IDC_COMBO_DEVICE_ID.Name = "IDC_COMBO_DEVICE_ID"
        Me.IDC_COMBO_DEVICE_ID.Size = New System.Drawing.Size(128, 21)
        Me.IDC_COMBO_DEVICE_ID.TabIndex = 7
        Me.IDC_COMBO_DEVICE_ID.Text = "0"
        '
        'IDC_COMBO_UNIT_ID
        '
        Me.IDC_COMBO_UNIT_ID.FormattingEnabled = True
        Me.IDC_COMBO_UNIT_ID.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.IDC_COMBO_UNIT_ID.Location = New System.Drawing.Point(81, 78)
        Me.IDC_COMBO_UNIT_ID.Name = "IDC_COMBO_UNIT_ID"
        Me.IDC_COMBO_UNIT_ID.Size = New System.Drawing.Size(128, 21)
        Me.IDC_COMBO_UNIT_ID.TabIndex = 6
        Me.IDC_COMBO_UNIT_ID.Text = "0"
        '
        'IDC_COMBO_GROUP_ID
        '
        Me.IDC_COMBO_GROUP_ID.FormattingEnabled = True
        Me.IDC_COMBO_GROUP_ID.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A"})
        Me.IDC_COMBO_GROUP_ID.Location = New System.Drawing.Point(81, 52)
        Me.IDC_COMBO_GROUP_ID.Name = "IDC_COMBO_GROUP_ID"
        Me.IDC_COMBO_GROUP_ID.Size = New System.Drawing.Size(128, 21)
        Me.IDC_COMBO_GROUP_ID.TabIndex = 5
        Me.IDC_COMBO_GROUP_ID.Text = "0"
        '
        'IDC_STATIC5
        '
        Me.IDC_STATIC5.AutoSize = True
        Me.IDC_STATIC5.Location = New System.Drawing.Point(15, 106)
        Me.IDC_STATIC5.Name = "IDC_STATIC5"
        Me.IDC_STATIC5.Size = New System.Drawing.Size(63, 13)
        Me.IDC_STATIC5.TabIndex = 3
        Me.IDC_STATIC5.Text = "DeviceID："
        '
        'IDC_STATIC4
        '
        Me.IDC_STATIC4.AutoSize = True
        Me.IDC_STATIC4.Location = New System.Drawing.Point(30, 81)
        Me.IDC_STATIC4.Name = "IDC_STATIC4"
        Me.IDC_STATIC4.Size = New System.Drawing.Size(48, 13)
        Me.IDC_STATIC4.TabIndex = 2
        Me.IDC_STATIC4.Text = "UnitID："
        '
        'IDC_STATIC3
        '
        Me.IDC_STATIC3.AutoSize = True
        Me.IDC_STATIC3.Location = New System.Drawing.Point(19, 54)
        Me.IDC_STATIC3.Name = "IDC_STATIC3"
        Me.IDC_STATIC3.Size = New System.Drawing.Size(59, 13)
        Me.IDC_STATIC3.TabIndex = 1
        Me.IDC_STATIC3.Text = "GroupID："
        '
        'IDC_STATIC2
        '
        Me.IDC_STATIC2.AutoSize = True
        Me.IDC_STATIC2.Location = New System.Drawing.Point(14, 29)
        Me.IDC_STATIC2.Name = "IDC_STATIC2"
        Me.IDC_STATIC2.Size = New System.Drawing.Size(64, 13)
        Me.IDC_STATIC2.TabIndex = 0
        Me.IDC_STATIC2.Text = "IPアドレス："
        '
        'IDC_STATIC28
        '
        Me.IDC_STATIC28.AutoSize = True
        Me.IDC_STATIC28.Location = New System.Drawing.Point(108, 34)
        Me.IDC_STATIC28.Name = "IDC_STATIC28"
        Me.IDC_STATIC28.Size = New System.Drawing.Size(16, 13)
        Me.IDC_STATIC28.TabIndex = 13
        Me.IDC_STATIC28.Text = "．"
        '
        'IDC_STATIC6
        '
        Me.IDC_STATIC6.Controls.Add(Me.IDC_EDIT_EXPRESSION)
        Me.IDC_STATIC6.Controls.Add(Me.IDC_EDIT_ADDRESS)
        Me.IDC_STATIC6.Controls.Add(Me.IDC_COMBO_AREA)
        Me.IDC_STATIC6.Controls.Add(Me.IDC_STATIC9)
        Me.IDC_STATIC6.Controls.Add(Me.IDC_STATIC8)
        Me.IDC_STATIC6.Controls.Add(Me.IDC_STATIC7)
        Me.IDC_STATIC6.Location = New System.Drawing.Point(20, 150)
        Me.IDC_STATIC6.Name = "IDC_STATIC6"
        Me.IDC_STATIC6.Size = New System.Drawing.Size(451, 118)
        Me.IDC_STATIC6.TabIndex = 4
        Me.IDC_STATIC6.TabStop = False
        Me.IDC_STATIC6.Text = "アドレス空間／仮想アドレス"
        '
        'IDC_EDIT_EXPRESSION
        '
        Me.IDC_EDIT_EXPRESSION.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_EDIT_EXPRESSION.Location = New System.Drawing.Point(110, 89)
        Me.IDC_EDIT_EXPRESSION.Name = "IDC_EDIT_EXPRESSION"
        Me.IDC_EDIT_EXPRESSION.Size = New System.Drawing.Size(335, 20)
        Me.IDC_EDIT_EXPRESSION.TabIndex = 2
        '
        'IDC_EDIT_ADDRESS
        '
        Me.IDC_EDIT_ADDRESS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_EDIT_ADDRESS.Location = New System.Drawing.Point(110, 56)
        Me.IDC_EDIT_ADDRESS.Name = "IDC_EDIT_ADDRESS"
        Me.IDC_EDIT_ADDRESS.Size = New System.Drawing.Size(127, 20)
        Me.IDC_EDIT_ADDRESS.TabIndex = 1
        '
        'IDC_COMBO_AREA
        '
        Me.IDC_COMBO_AREA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_COMBO_AREA.FormattingEnabled = True
        Me.IDC_COMBO_AREA.Items.AddRange(New Object() {"設定情報", "基本入力データ", "基本出力データ", "I/Oデータ集中格納領域"})
        Me.IDC_COMBO_AREA.Location = New System.Drawing.Point(109, 25)
        Me.IDC_COMBO_AREA.Name = "IDC_COMBO_AREA"
        Me.IDC_COMBO_AREA.Size = New System.Drawing.Size(237, 21)
        Me.IDC_COMBO_AREA.TabIndex = 0
        Me.IDC_COMBO_AREA.Text = "設定情報"
        '
        'IDC_STATIC9
        '
        Me.IDC_STATIC9.AutoSize = True
        Me.IDC_STATIC9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_STATIC9.Location = New System.Drawing.Point(47, 88)
        Me.IDC_STATIC9.Name = "IDC_STATIC9"
        Me.IDC_STATIC9.Size = New System.Drawing.Size(53, 13)
        Me.IDC_STATIC9.TabIndex = 2
        Me.IDC_STATIC9.Text = "計算式："
        '
        'IDC_STATIC8
        '
        Me.IDC_STATIC8.AutoSize = True
        Me.IDC_STATIC8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_STATIC8.Location = New System.Drawing.Point(21, 58)
        Me.IDC_STATIC8.Name = "IDC_STATIC8"
        Me.IDC_STATIC8.Size = New System.Drawing.Size(79, 13)
        Me.IDC_STATIC8.TabIndex = 1
        Me.IDC_STATIC8.Text = "仮想アドレス："
        '
        'IDC_STATIC7
        '
        Me.IDC_STATIC7.AutoSize = True
        Me.IDC_STATIC7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IDC_STATIC7.Location = New System.Drawing.Point(22, 28)
        Me.IDC_STATIC7.Name = "IDC_STATIC7"
        Me.IDC_STATIC7.Size = New System.Drawing.Size(79, 13)
        Me.IDC_STATIC7.TabIndex = 0
        Me.IDC_STATIC7.Text = "アドレス空間："
        '
        'IDC_BUTTON_OPEN
        '
        Me.IDC_BUTTON_OPEN.Location = New System.Drawing.Point(281, 24)
        Me.IDC_BUTTON_OPEN.Name = "IDC_BUTTON_OPEN"
        Me.IDC_BUTTON_OPEN.Size = New System.Drawing.Size(112, 24)
        Me.IDC_BUTTON_OPEN.TabIndex = 1
        Me.IDC_BUTTON_OPEN.Text = "オープン"
        Me.IDC_BUTTON_OPEN.UseVisualStyleBackColor = True
        '
        'IDC_BUTTON_CLOSE
        '
        Me.IDC_BUTTON_CLOSE.Enabled = False
        Me.IDC_BUTTON_CLOSE.Location = New System.Drawing.Point(281, 54)
        Me.IDC_BUTTON_CLOSE.Name = "IDC_BUTTON_CLOSE"
        Me.IDC_BUTTON_CLOSE.Size = New System.Drawing.Size(112, 24)
        Me.IDC_BUTTON_CLOSE.TabIndex = 2
        Me.IDC_BUTTON_CLOSE.Text = "クローズ"
        Me.IDC_BUTTON_CLOSE.UseVisualStyleBackColor = True
        '
        'IDC_BUTTON_EXIT
        '
        Me.IDC_BUTTON_EXIT.Location = New System.Drawing.Point(281, 84)
        Me.IDC_BUTTON_EXIT.Name = "IDC_BUTTON_EXIT"
        Me.IDC_BUTTON_EXIT.Size = New System.Drawing.Size(112, 24)
        Me.IDC_BUTTON_EXIT.TabIndex = 3
        Me.IDC_BUTTON_EXIT.Text = "終了"
        Me.IDC_BUTTON_EXIT.UseVisualStyleBackColor = True
        '
        'IDC_STATIC10
        '
        Me.IDC_STATIC10.Controls.Add(Me.IDC_BUTTON_OUTPUT)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_BUTTON_INPUT)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA15)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA14)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA13)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA12)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA11)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA9)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA10)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA8)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA7)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA6)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA5)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA3)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA4)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA2)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA1)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_EDIT_DATA0)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC27)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC26)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC25)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC24)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC23)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC22)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC21)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC20)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC19)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC18)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC17)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC16)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC15)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC14)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC13)
        Me.IDC_STATIC10.Controls.Add(Me.IDC_STATIC12)
        Me.IDC_STATIC10.Location = New System.Drawing.Point(20, 274)
        Me.IDC_STATIC10.Name = "IDC_STATIC10"
        Me.IDC_STATIC10.Size = New System.Drawing.Size(451, 99)
        Me.IDC_STATIC10.TabIndex = 6
        Me.IDC_STATIC10.TabStop = False
        Me.IDC_STATIC10.Text = "入出力データ"
        '
        'IDC_STATIC11
        '
        Me.IDC_STATIC11.AutoSize = True
        Me.IDC_STATIC11.Location = New System.Drawing.Point(20, 390)
        Me.IDC_STATIC11.Name = "IDC_STATIC11"
        Me.IDC_STATIC11.Size = New System.Drawing.Size(43, 12)
        Me.IDC_STATIC11.TabIndex = 2
        Me.IDC_STATIC11.Text = "戻り値："
        '
        'IDC_EDIT_RET
        '
        Me.IDC_EDIT_RET.Location = New System.Drawing.Point(70, 384)
        Me.IDC_EDIT_RET.Name = "IDC_EDIT_RET"
        Me.IDC_EDIT_RET.Size = New System.Drawing.Size(395, 19)
        Me.IDC_EDIT_RET.TabIndex = 5
        '
        'IDC_STATIC12
        '
        Me.IDC_STATIC12.AutoSize = True
        Me.IDC_STATIC12.Location = New System.Drawing.Point(20, 22)
        Me.IDC_STATIC12.Name = "IDC_STATIC12"
        Me.IDC_STATIC12.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC12.TabIndex = 0
        Me.IDC_STATIC12.Text = "+00H"
        '
        'IDC_STATIC13
        '
        Me.IDC_STATIC13.AutoSize = True
        Me.IDC_STATIC13.Location = New System.Drawing.Point(57, 22)
        Me.IDC_STATIC13.Name = "IDC_STATIC13"
        Me.IDC_STATIC13.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC13.TabIndex = 1
        Me.IDC_STATIC13.Text = "+01H"
        '
        'IDC_STATIC14
        '
        Me.IDC_STATIC14.AutoSize = True
        Me.IDC_STATIC14.Location = New System.Drawing.Point(94, 22)
        Me.IDC_STATIC14.Name = "IDC_STATIC14"
        Me.IDC_STATIC14.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC14.TabIndex = 2
        Me.IDC_STATIC14.Text = "+02H"
        '
        'IDC_STATIC15
        '
        Me.IDC_STATIC15.AutoSize = True
        Me.IDC_STATIC15.Location = New System.Drawing.Point(131, 22)
        Me.IDC_STATIC15.Name = "IDC_STATIC15"
        Me.IDC_STATIC15.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC15.TabIndex = 3
        Me.IDC_STATIC15.Text = "+03H"
        '
        'IDC_STATIC16
        '
        Me.IDC_STATIC16.AutoSize = True
        Me.IDC_STATIC16.Location = New System.Drawing.Point(168, 22)
        Me.IDC_STATIC16.Name = "IDC_STATIC16"
        Me.IDC_STATIC16.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC16.TabIndex = 4
        Me.IDC_STATIC16.Text = "+04H"
        '
        'IDC_STATIC17
        '
        Me.IDC_STATIC17.AutoSize = True
        Me.IDC_STATIC17.Location = New System.Drawing.Point(205, 22)
        Me.IDC_STATIC17.Name = "IDC_STATIC17"
        Me.IDC_STATIC17.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC17.TabIndex = 5
        Me.IDC_STATIC17.Text = "+05H"
        '
        'IDC_STATIC18
        '
        Me.IDC_STATIC18.AutoSize = True
        Me.IDC_STATIC18.Location = New System.Drawing.Point(242, 22)
        Me.IDC_STATIC18.Name = "IDC_STATIC18"
        Me.IDC_STATIC18.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC18.TabIndex = 6
        Me.IDC_STATIC18.Text = "+06H"
        '
        'IDC_STATIC19
        '
        Me.IDC_STATIC19.AutoSize = True
        Me.IDC_STATIC19.Location = New System.Drawing.Point(279, 22)
        Me.IDC_STATIC19.Name = "IDC_STATIC19"
        Me.IDC_STATIC19.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC19.TabIndex = 7
        Me.IDC_STATIC19.Text = "+07H"
        '
        'IDC_STATIC20
        '
        Me.IDC_STATIC20.AutoSize = True
        Me.IDC_STATIC20.Location = New System.Drawing.Point(20, 59)
        Me.IDC_STATIC20.Name = "IDC_STATIC20"
        Me.IDC_STATIC20.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC20.TabIndex = 8
        Me.IDC_STATIC20.Text = "+08H"
        '
        'IDC_STATIC21
        '
        Me.IDC_STATIC21.AutoSize = True
        Me.IDC_STATIC21.Location = New System.Drawing.Point(57, 59)
        Me.IDC_STATIC21.Name = "IDC_STATIC21"
        Me.IDC_STATIC21.Size = New System.Drawing.Size(31, 12)
        Me.IDC_STATIC21.TabIndex = 9
        Me.IDC_STATIC21.Text = "+09H"
        '
        'IDC_STATIC22
        '
        Me.IDC_STATIC22.AutoSize = True
        Me.IDC_STATIC22.Location = New System.Drawing.Point(94, 59)
        Me.IDC_STATIC22.Name = "IDC_STATIC22"
        Me.IDC_STATIC22.Size = New System.Drawing.Size(33, 12)
        Me.IDC_STATIC22.TabIndex = 10
        Me.IDC_STATIC22.Text = "+0AH"
        '
        'IDC_STATIC23
        '
        Me.IDC_STATIC23.AutoSize = True
        Me.IDC_STATIC23.Location = New System.Drawing.Point(131, 59)
        Me.IDC_STATIC23.Name = "IDC_STATIC23"
        Me.IDC_STATIC23.Size = New System.Drawing.Size(33, 12)
        Me.IDC_STATIC23.TabIndex = 11
        Me.IDC_STATIC23.Text = "+0BH"
        '
        'IDC_STATIC24
        '
        Me.IDC_STATIC24.AutoSize = True
        Me.IDC_STATIC24.Location = New System.Drawing.Point(168, 59)
        Me.IDC_STATIC24.Name = "IDC_STATIC24"
        Me.IDC_STATIC24.Size = New System.Drawing.Size(33, 12)
        Me.IDC_STATIC24.TabIndex = 12
        Me.IDC_STATIC24.Text = "+0CH"
        '
        'IDC_STATIC25
        '
        Me.IDC_STATIC25.AutoSize = True
        Me.IDC_STATIC25.Location = New System.Drawing.Point(205, 59)
        Me.IDC_STATIC25.Name = "IDC_STATIC25"
        Me.IDC_STATIC25.Size = New System.Drawing.Size(33, 12)
        Me.IDC_STATIC25.TabIndex = 13
        Me.IDC_STATIC25.Text = "+0DH"
        '
        'IDC_STATIC26
        '
        Me.IDC_STATIC26.AutoSize = True
        Me.IDC_STATIC26.Location = New System.Drawing.Point(242, 59)
        Me.IDC_STATIC26.Name = "IDC_STATIC26"
        Me.IDC_STATIC26.Size = New System.Drawing.Size(32, 12)
        Me.IDC_STATIC26.TabIndex = 14
        Me.IDC_STATIC26.Text = "+0EH"
        '
        'IDC_STATIC27
        '
        Me.IDC_STATIC27.AutoSize = True
        Me.IDC_STATIC27.Location = New System.Drawing.Point(279, 59)
        Me.IDC_STATIC27.Name = "IDC_STATIC27"
        Me.IDC_STATIC27.Size = New System.Drawing.Size(32, 12)
        Me.IDC_STATIC27.TabIndex = 15
        Me.IDC_STATIC27.Text = "+0FH"
        '
        'IDC_EDIT_DATA0
        '
        Me.IDC_EDIT_DATA0.Location = New System.Drawing.Point(23, 36)
        Me.IDC_EDIT_DATA0.Name = "IDC_EDIT_DATA0"
        Me.IDC_EDIT_DATA0.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA0.TabIndex = 0
        '
        'IDC_EDIT_DATA1
        '
        Me.IDC_EDIT_DATA1.Location = New System.Drawing.Point(59, 36)
        Me.IDC_EDIT_DATA1.Name = "IDC_EDIT_DATA1"
        Me.IDC_EDIT_DATA1.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA1.TabIndex = 1
        '
        'IDC_EDIT_DATA2
        '
        Me.IDC_EDIT_DATA2.Location = New System.Drawing.Point(96, 36)
        Me.IDC_EDIT_DATA2.Name = "IDC_EDIT_DATA2"
        Me.IDC_EDIT_DATA2.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA2.TabIndex = 2
        '
        'IDC_EDIT_DATA4
        '
        Me.IDC_EDIT_DATA4.Location = New System.Drawing.Point(171, 36)
        Me.IDC_EDIT_DATA4.Name = "IDC_EDIT_DATA4"
        Me.IDC_EDIT_DATA4.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA4.TabIndex = 4
        '
        'IDC_EDIT_DATA3
        '
        Me.IDC_EDIT_DATA3.Location = New System.Drawing.Point(131, 36)
        Me.IDC_EDIT_DATA3.Name = "IDC_EDIT_DATA3"
        Me.IDC_EDIT_DATA3.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA3.TabIndex = 3
        '
        'IDC_EDIT_DATA5
        '
        Me.IDC_EDIT_DATA5.Location = New System.Drawing.Point(208, 36)
        Me.IDC_EDIT_DATA5.Name = "IDC_EDIT_DATA5"
        Me.IDC_EDIT_DATA5.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA5.TabIndex = 5
        '
        'IDC_EDIT_DATA6
        '
        Me.IDC_EDIT_DATA6.Location = New System.Drawing.Point(245, 36)
        Me.IDC_EDIT_DATA6.Name = "IDC_EDIT_DATA6"
        Me.IDC_EDIT_DATA6.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA6.TabIndex = 6
        '
        'IDC_EDIT_DATA7
        '
        Me.IDC_EDIT_DATA7.Location = New System.Drawing.Point(280, 36)
        Me.IDC_EDIT_DATA7.Name = "IDC_EDIT_DATA7"
        Me.IDC_EDIT_DATA7.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA7.TabIndex = 7
        '
        'IDC_EDIT_DATA8
        '
        Me.IDC_EDIT_DATA8.Location = New System.Drawing.Point(23, 73)
        Me.IDC_EDIT_DATA8.Name = "IDC_EDIT_DATA8"
        Me.IDC_EDIT_DATA8.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA8.TabIndex = 8
        '
        'IDC_EDIT_DATA10
        '
        Me.IDC_EDIT_DATA10.Location = New System.Drawing.Point(96, 73)
        Me.IDC_EDIT_DATA10.Name = "IDC_EDIT_DATA10"
        Me.IDC_EDIT_DATA10.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA10.TabIndex = 10
        '
        'IDC_EDIT_DATA9
        '
        Me.IDC_EDIT_DATA9.Location = New System.Drawing.Point(58, 73)
        Me.IDC_EDIT_DATA9.Name = "IDC_EDIT_DATA9"
        Me.IDC_EDIT_DATA9.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA9.TabIndex = 9
        '
        'IDC_EDIT_DATA11
        '
        Me.IDC_EDIT_DATA11.Location = New System.Drawing.Point(132, 72)
        Me.IDC_EDIT_DATA11.Name = "IDC_EDIT_DATA11"
        Me.IDC_EDIT_DATA11.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA11.TabIndex = 11
        '
        'IDC_EDIT_DATA12
        '
        Me.IDC_EDIT_DATA12.Location = New System.Drawing.Point(170, 73)
        Me.IDC_EDIT_DATA12.Name = "IDC_EDIT_DATA12"
        Me.IDC_EDIT_DATA12.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA12.TabIndex = 12
        '
        'IDC_EDIT_DATA13
        '
        Me.IDC_EDIT_DATA13.Location = New System.Drawing.Point(208, 73)
        Me.IDC_EDIT_DATA13.Name = "IDC_EDIT_DATA13"
        Me.IDC_EDIT_DATA13.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA13.TabIndex = 13
        '
        'IDC_EDIT_DATA14
        '
        Me.IDC_EDIT_DATA14.Location = New System.Drawing.Point(245, 73)
        Me.IDC_EDIT_DATA14.Name = "IDC_EDIT_DATA14"
        Me.IDC_EDIT_DATA14.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA14.TabIndex = 14
        '
        'IDC_EDIT_DATA15
        '
        Me.IDC_EDIT_DATA15.Location = New System.Drawing.Point(280, 73)
        Me.IDC_EDIT_DATA15.Name = "IDC_EDIT_DATA15"
        Me.IDC_EDIT_DATA15.Size = New System.Drawing.Size(27, 19)
        Me.IDC_EDIT_DATA15.TabIndex = 15
        '
        'IDC_BUTTON_INPUT
        '
        Me.IDC_BUTTON_INPUT.Enabled = False
        Me.IDC_BUTTON_INPUT.Location = New System.Drawing.Point(325, 18)
        Me.IDC_BUTTON_INPUT.Name = "IDC_BUTTON_INPUT"
        Me.IDC_BUTTON_INPUT.Size = New System.Drawing.Size(112, 24)
        Me.IDC_BUTTON_INPUT.TabIndex = 16
        Me.IDC_BUTTON_INPUT.Text = "入力"
        Me.IDC_BUTTON_INPUT.UseVisualStyleBackColor = True
        '
        'IDC_BUTTON_OUTPUT
        '
        Me.IDC_BUTTON_OUTPUT.Enabled = False
        Me.IDC_BUTTON_OUTPUT.Location = New System.Drawing.Point(325, 53)
        Me.IDC_BUTTON_OUTPUT.Name = "IDC_BUTTON_OUTPUT"
        Me.IDC_BUTTON_OUTPUT.Size = New System.Drawing.Size(112, 24)
        Me.IDC_BUTTON_OUTPUT.TabIndex = 17
        Me.IDC_BUTTON_OUTPUT.Text = "出力"
        Me.IDC_BUTTON_OUTPUT.UseVisualStyleBackColor = True
        '
        'FitCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 414)
        Me.Controls.Add(Me.IDC_EDIT_RET)
        Me.Controls.Add(Me.IDC_STATIC11)
        Me.Controls.Add(Me.IDC_STATIC10)
        Me.Controls.Add(Me.IDC_BUTTON_EXIT)
        Me.Controls.Add(Me.IDC_BUTTON_CLOSE)
        Me.Controls.Add(Me.IDC_BUTTON_OPEN)
        Me.Controls.Add(Me.IDC_STATIC6)
        Me.Controls.Add(Me.IDC_STATIC1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(498, 448)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(498, 448)
        Me.Name = "FitCalc"
        Me.Text = "FitCalc"
        Me.IDC_STATIC1.ResumeLayout(False)
        Me.IDC_STATIC1.PerformLayout()
        Me.IDC_STATIC6.ResumeLayout(False)
        Me.IDC_STATIC6.PerformLayout()
        Me.IDC_STATIC10.ResumeLayout(False)
        Me.IDC_STATIC10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IDC_STATIC1 As GroupBox
    Friend WithEvents IDC_STATIC5 As Label
    Friend WithEvents IDC_STATIC4 As Label
    Friend WithEvents IDC_STATIC3 As Label
    Friend WithEvents IDC_STATIC2 As Label
    Friend WithEvents IDC_COMBO_DEVICE_ID As ComboBox
    Friend WithEvents IDC_COMBO_UNIT_ID As ComboBox
    Friend WithEvents IDC_COMBO_GROUP_ID As ComboBox
    Friend WithEvents IP_ADDRESS4 As TextBox
    Friend WithEvents IP_ADDRESS3 As TextBox
    Private WithEvents IDC_STATIC30 As Label
    Friend WithEvents IP_ADDRESS2 As TextBox
    Private WithEvents IDC_STATIC29 As Label
    Friend WithEvents IP_ADDRESS1 As TextBox
    Private WithEvents IDC_STATIC28 As Label
    Friend WithEvents IDC_STATIC6 As GroupBox
    Friend WithEvents IDC_STATIC9 As Label
    Friend WithEvents IDC_STATIC8 As Label
    Friend WithEvents IDC_STATIC7 As Label
    Friend WithEvents IDC_EDIT_EXPRESSION As TextBox
    Friend WithEvents IDC_EDIT_ADDRESS As TextBox
    Friend WithEvents IDC_COMBO_AREA As ComboBox
    Friend WithEvents IDC_BUTTON_OPEN As Button
    Friend WithEvents IDC_BUTTON_CLOSE As Button
    Friend WithEvents IDC_BUTTON_EXIT As Button
    Friend WithEvents IDC_STATIC10 As GroupBox
    Friend WithEvents IDC_STATIC11 As Label
    Friend WithEvents IDC_EDIT_RET As TextBox
    Friend WithEvents IDC_STATIC19 As Label
    Friend WithEvents IDC_STATIC18 As Label
    Friend WithEvents IDC_STATIC17 As Label
    Friend WithEvents IDC_STATIC16 As Label
    Friend WithEvents IDC_STATIC15 As Label
    Friend WithEvents IDC_STATIC14 As Label
    Friend WithEvents IDC_STATIC13 As Label
    Friend WithEvents IDC_STATIC12 As Label
    Friend WithEvents IDC_STATIC27 As Label
    Friend WithEvents IDC_STATIC26 As Label
    Friend WithEvents IDC_STATIC25 As Label
    Friend WithEvents IDC_STATIC24 As Label
    Friend WithEvents IDC_STATIC23 As Label
    Friend WithEvents IDC_STATIC22 As Label
    Friend WithEvents IDC_STATIC21 As Label
    Friend WithEvents IDC_STATIC20 As Label
    Friend WithEvents IDC_EDIT_DATA7 As TextBox
    Friend WithEvents IDC_EDIT_DATA6 As TextBox
    Friend WithEvents IDC_EDIT_DATA5 As TextBox
    Friend WithEvents IDC_EDIT_DATA3 As TextBox
    Friend WithEvents IDC_EDIT_DATA4 As TextBox
    Friend WithEvents IDC_EDIT_DATA2 As TextBox
    Friend WithEvents IDC_EDIT_DATA1 As TextBox
    Friend WithEvents IDC_EDIT_DATA0 As TextBox
    Friend WithEvents IDC_BUTTON_INPUT As Button
    Friend WithEvents IDC_EDIT_DATA15 As TextBox
    Friend WithEvents IDC_EDIT_DATA14 As TextBox
    Friend WithEvents IDC_EDIT_DATA13 As TextBox
    Friend WithEvents IDC_EDIT_DATA12 As TextBox
    Friend WithEvents IDC_EDIT_DATA11 As TextBox
    Friend WithEvents IDC_EDIT_DATA9 As TextBox
    Friend WithEvents IDC_EDIT_DATA10 As TextBox
    Friend WithEvents IDC_EDIT_DATA8 As TextBox
    Friend WithEvents IDC_BUTTON_OUTPUT As Button
End Class
