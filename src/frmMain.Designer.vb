<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbWeapon = New System.Windows.Forms.ComboBox()
        Me.grpMain = New System.Windows.Forms.GroupBox()
        Me.txtSS = New System.Windows.Forms.TextBox()
        Me.txtMS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt6Medal = New System.Windows.Forms.TextBox()
        Me.txt7Etc = New System.Windows.Forms.TextBox()
        Me.txt6BD = New System.Windows.Forms.TextBox()
        Me.txt6Belt = New System.Windows.Forms.TextBox()
        Me.txt6S = New System.Windows.Forms.TextBox()
        Me.txt6Etc = New System.Windows.Forms.TextBox()
        Me.txt7WP2 = New System.Windows.Forms.TextBox()
        Me.txt6WP2 = New System.Windows.Forms.TextBox()
        Me.txt6NL = New System.Windows.Forms.TextBox()
        Me.txt6Face = New System.Windows.Forms.TextBox()
        Me.txt6Ring = New System.Windows.Forms.TextBox()
        Me.txt6Pet = New System.Windows.Forms.TextBox()
        Me.txt6Glove = New System.Windows.Forms.TextBox()
        Me.txt6WP1 = New System.Windows.Forms.TextBox()
        Me.txt6Hat = New System.Windows.Forms.TextBox()
        Me.txt7WP1 = New System.Windows.Forms.TextBox()
        Me.txt5Ear = New System.Windows.Forms.TextBox()
        Me.txt5OA = New System.Windows.Forms.TextBox()
        Me.txt5Belt = New System.Windows.Forms.TextBox()
        Me.txt5Eye = New System.Windows.Forms.TextBox()
        Me.txt5Etc = New System.Windows.Forms.TextBox()
        Me.txt5Shoes = New System.Windows.Forms.TextBox()
        Me.txt5WP2 = New System.Windows.Forms.TextBox()
        Me.txt5Pants = New System.Windows.Forms.TextBox()
        Me.txt5NL = New System.Windows.Forms.TextBox()
        Me.txt5Ring = New System.Windows.Forms.TextBox()
        Me.txt5Glove = New System.Windows.Forms.TextBox()
        Me.txt5WP1 = New System.Windows.Forms.TextBox()
        Me.txt5Shirt = New System.Windows.Forms.TextBox()
        Me.txt5Cape = New System.Windows.Forms.TextBox()
        Me.txt5Hat = New System.Windows.Forms.TextBox()
        Me.txt4Ear = New System.Windows.Forms.TextBox()
        Me.txt4OA = New System.Windows.Forms.TextBox()
        Me.txt4Belt = New System.Windows.Forms.TextBox()
        Me.txt4Eye = New System.Windows.Forms.TextBox()
        Me.txt4Etc = New System.Windows.Forms.TextBox()
        Me.txt4Shoes = New System.Windows.Forms.TextBox()
        Me.txt4WP2 = New System.Windows.Forms.TextBox()
        Me.txt4Pants = New System.Windows.Forms.TextBox()
        Me.txt4NL = New System.Windows.Forms.TextBox()
        Me.txt4Ring = New System.Windows.Forms.TextBox()
        Me.txt4Glove = New System.Windows.Forms.TextBox()
        Me.txt4WP1 = New System.Windows.Forms.TextBox()
        Me.txt4Shirt = New System.Windows.Forms.TextBox()
        Me.txt4Cape = New System.Windows.Forms.TextBox()
        Me.txt4Hat = New System.Windows.Forms.TextBox()
        Me.txt3Ear = New System.Windows.Forms.TextBox()
        Me.txt3OA = New System.Windows.Forms.TextBox()
        Me.txt3Belt = New System.Windows.Forms.TextBox()
        Me.txt3Eye = New System.Windows.Forms.TextBox()
        Me.txt3Etc = New System.Windows.Forms.TextBox()
        Me.txt3Shoes = New System.Windows.Forms.TextBox()
        Me.txt3WP2 = New System.Windows.Forms.TextBox()
        Me.txt3Pants = New System.Windows.Forms.TextBox()
        Me.txt3NL = New System.Windows.Forms.TextBox()
        Me.txt3Ring = New System.Windows.Forms.TextBox()
        Me.txt3Glove = New System.Windows.Forms.TextBox()
        Me.txt3WP1 = New System.Windows.Forms.TextBox()
        Me.txt3Shirt = New System.Windows.Forms.TextBox()
        Me.txt3Cape = New System.Windows.Forms.TextBox()
        Me.txt3Hat = New System.Windows.Forms.TextBox()
        Me.txt2Medal = New System.Windows.Forms.TextBox()
        Me.txt2Ear = New System.Windows.Forms.TextBox()
        Me.txt2BD = New System.Windows.Forms.TextBox()
        Me.txt2OA = New System.Windows.Forms.TextBox()
        Me.txt2Belt = New System.Windows.Forms.TextBox()
        Me.txt2Eye = New System.Windows.Forms.TextBox()
        Me.txt2S = New System.Windows.Forms.TextBox()
        Me.txt2Etc = New System.Windows.Forms.TextBox()
        Me.txt2Shoes = New System.Windows.Forms.TextBox()
        Me.txt2WP2 = New System.Windows.Forms.TextBox()
        Me.txt2Pants = New System.Windows.Forms.TextBox()
        Me.txt2NL = New System.Windows.Forms.TextBox()
        Me.txt2Face = New System.Windows.Forms.TextBox()
        Me.txt2Ring = New System.Windows.Forms.TextBox()
        Me.txt2Pet = New System.Windows.Forms.TextBox()
        Me.txt2Glove = New System.Windows.Forms.TextBox()
        Me.txt2WP1 = New System.Windows.Forms.TextBox()
        Me.txt2Shirt = New System.Windows.Forms.TextBox()
        Me.txt2Cape = New System.Windows.Forms.TextBox()
        Me.txt2Hat = New System.Windows.Forms.TextBox()
        Me.txt1Medal = New System.Windows.Forms.TextBox()
        Me.txt1Ear = New System.Windows.Forms.TextBox()
        Me.txt1BD = New System.Windows.Forms.TextBox()
        Me.txt1OA = New System.Windows.Forms.TextBox()
        Me.txt1Belt = New System.Windows.Forms.TextBox()
        Me.txt1Eye = New System.Windows.Forms.TextBox()
        Me.txt1S = New System.Windows.Forms.TextBox()
        Me.txt1Etc = New System.Windows.Forms.TextBox()
        Me.txt1Shoes = New System.Windows.Forms.TextBox()
        Me.txt1WP2 = New System.Windows.Forms.TextBox()
        Me.txt1Pants = New System.Windows.Forms.TextBox()
        Me.txt1NL = New System.Windows.Forms.TextBox()
        Me.txt1Face = New System.Windows.Forms.TextBox()
        Me.txt1Ring = New System.Windows.Forms.TextBox()
        Me.txt1Pet = New System.Windows.Forms.TextBox()
        Me.txt1Glove = New System.Windows.Forms.TextBox()
        Me.txt1WP1 = New System.Windows.Forms.TextBox()
        Me.txt1Shirt = New System.Windows.Forms.TextBox()
        Me.txt1Cape = New System.Windows.Forms.TextBox()
        Me.txt1Hat = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBasic = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDmg = New System.Windows.Forms.Label()
        Me.lblSS = New System.Windows.Forms.Label()
        Me.lblMS = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cmbClass = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.grpMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbWeapon
        '
        Me.cmbWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon.FormattingEnabled = True
        Me.cmbWeapon.Items.AddRange(New Object() {"한손무기", "두손무기", "창,폴암", "스탶/완드", "활", "석궁", "아대", "단검/블레이드", "너클", "총"})
        Me.cmbWeapon.Location = New System.Drawing.Point(143, 12)
        Me.cmbWeapon.Name = "cmbWeapon"
        Me.cmbWeapon.Size = New System.Drawing.Size(121, 20)
        Me.cmbWeapon.TabIndex = 0
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.txtSS)
        Me.grpMain.Controls.Add(Me.txtMS)
        Me.grpMain.Controls.Add(Me.Label2)
        Me.grpMain.Controls.Add(Me.Label1)
        Me.grpMain.Enabled = False
        Me.grpMain.Location = New System.Drawing.Point(412, 51)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(105, 71)
        Me.grpMain.TabIndex = 1
        Me.grpMain.TabStop = False
        Me.grpMain.Text = "순스텟"
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(54, 42)
        Me.txtSS.MaxLength = 5
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(37, 21)
        Me.txtSS.TabIndex = 9
        '
        'txtMS
        '
        Me.txtMS.Location = New System.Drawing.Point(54, 14)
        Me.txtMS.MaxLength = 5
        Me.txtMS.Name = "txtMS"
        Me.txtMS.Size = New System.Drawing.Size(37, 21)
        Me.txtMS.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "부스텟"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "주스텟"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txt6Medal)
        Me.Panel1.Controls.Add(Me.txt7Etc)
        Me.Panel1.Controls.Add(Me.txt6BD)
        Me.Panel1.Controls.Add(Me.txt6Belt)
        Me.Panel1.Controls.Add(Me.txt6S)
        Me.Panel1.Controls.Add(Me.txt6Etc)
        Me.Panel1.Controls.Add(Me.txt7WP2)
        Me.Panel1.Controls.Add(Me.txt6WP2)
        Me.Panel1.Controls.Add(Me.txt6NL)
        Me.Panel1.Controls.Add(Me.txt6Face)
        Me.Panel1.Controls.Add(Me.txt6Ring)
        Me.Panel1.Controls.Add(Me.txt6Pet)
        Me.Panel1.Controls.Add(Me.txt6Glove)
        Me.Panel1.Controls.Add(Me.txt6WP1)
        Me.Panel1.Controls.Add(Me.txt6Hat)
        Me.Panel1.Controls.Add(Me.txt7WP1)
        Me.Panel1.Controls.Add(Me.txt5Ear)
        Me.Panel1.Controls.Add(Me.txt5OA)
        Me.Panel1.Controls.Add(Me.txt5Belt)
        Me.Panel1.Controls.Add(Me.txt5Eye)
        Me.Panel1.Controls.Add(Me.txt5Etc)
        Me.Panel1.Controls.Add(Me.txt5Shoes)
        Me.Panel1.Controls.Add(Me.txt5WP2)
        Me.Panel1.Controls.Add(Me.txt5Pants)
        Me.Panel1.Controls.Add(Me.txt5NL)
        Me.Panel1.Controls.Add(Me.txt5Ring)
        Me.Panel1.Controls.Add(Me.txt5Glove)
        Me.Panel1.Controls.Add(Me.txt5WP1)
        Me.Panel1.Controls.Add(Me.txt5Shirt)
        Me.Panel1.Controls.Add(Me.txt5Cape)
        Me.Panel1.Controls.Add(Me.txt5Hat)
        Me.Panel1.Controls.Add(Me.txt4Ear)
        Me.Panel1.Controls.Add(Me.txt4OA)
        Me.Panel1.Controls.Add(Me.txt4Belt)
        Me.Panel1.Controls.Add(Me.txt4Eye)
        Me.Panel1.Controls.Add(Me.txt4Etc)
        Me.Panel1.Controls.Add(Me.txt4Shoes)
        Me.Panel1.Controls.Add(Me.txt4WP2)
        Me.Panel1.Controls.Add(Me.txt4Pants)
        Me.Panel1.Controls.Add(Me.txt4NL)
        Me.Panel1.Controls.Add(Me.txt4Ring)
        Me.Panel1.Controls.Add(Me.txt4Glove)
        Me.Panel1.Controls.Add(Me.txt4WP1)
        Me.Panel1.Controls.Add(Me.txt4Shirt)
        Me.Panel1.Controls.Add(Me.txt4Cape)
        Me.Panel1.Controls.Add(Me.txt4Hat)
        Me.Panel1.Controls.Add(Me.txt3Ear)
        Me.Panel1.Controls.Add(Me.txt3OA)
        Me.Panel1.Controls.Add(Me.txt3Belt)
        Me.Panel1.Controls.Add(Me.txt3Eye)
        Me.Panel1.Controls.Add(Me.txt3Etc)
        Me.Panel1.Controls.Add(Me.txt3Shoes)
        Me.Panel1.Controls.Add(Me.txt3WP2)
        Me.Panel1.Controls.Add(Me.txt3Pants)
        Me.Panel1.Controls.Add(Me.txt3NL)
        Me.Panel1.Controls.Add(Me.txt3Ring)
        Me.Panel1.Controls.Add(Me.txt3Glove)
        Me.Panel1.Controls.Add(Me.txt3WP1)
        Me.Panel1.Controls.Add(Me.txt3Shirt)
        Me.Panel1.Controls.Add(Me.txt3Cape)
        Me.Panel1.Controls.Add(Me.txt3Hat)
        Me.Panel1.Controls.Add(Me.txt2Medal)
        Me.Panel1.Controls.Add(Me.txt2Ear)
        Me.Panel1.Controls.Add(Me.txt2BD)
        Me.Panel1.Controls.Add(Me.txt2OA)
        Me.Panel1.Controls.Add(Me.txt2Belt)
        Me.Panel1.Controls.Add(Me.txt2Eye)
        Me.Panel1.Controls.Add(Me.txt2S)
        Me.Panel1.Controls.Add(Me.txt2Etc)
        Me.Panel1.Controls.Add(Me.txt2Shoes)
        Me.Panel1.Controls.Add(Me.txt2WP2)
        Me.Panel1.Controls.Add(Me.txt2Pants)
        Me.Panel1.Controls.Add(Me.txt2NL)
        Me.Panel1.Controls.Add(Me.txt2Face)
        Me.Panel1.Controls.Add(Me.txt2Ring)
        Me.Panel1.Controls.Add(Me.txt2Pet)
        Me.Panel1.Controls.Add(Me.txt2Glove)
        Me.Panel1.Controls.Add(Me.txt2WP1)
        Me.Panel1.Controls.Add(Me.txt2Shirt)
        Me.Panel1.Controls.Add(Me.txt2Cape)
        Me.Panel1.Controls.Add(Me.txt2Hat)
        Me.Panel1.Controls.Add(Me.txt1Medal)
        Me.Panel1.Controls.Add(Me.txt1Ear)
        Me.Panel1.Controls.Add(Me.txt1BD)
        Me.Panel1.Controls.Add(Me.txt1OA)
        Me.Panel1.Controls.Add(Me.txt1Belt)
        Me.Panel1.Controls.Add(Me.txt1Eye)
        Me.Panel1.Controls.Add(Me.txt1S)
        Me.Panel1.Controls.Add(Me.txt1Etc)
        Me.Panel1.Controls.Add(Me.txt1Shoes)
        Me.Panel1.Controls.Add(Me.txt1WP2)
        Me.Panel1.Controls.Add(Me.txt1Pants)
        Me.Panel1.Controls.Add(Me.txt1NL)
        Me.Panel1.Controls.Add(Me.txt1Face)
        Me.Panel1.Controls.Add(Me.txt1Ring)
        Me.Panel1.Controls.Add(Me.txt1Pet)
        Me.Panel1.Controls.Add(Me.txt1Glove)
        Me.Panel1.Controls.Add(Me.txt1WP1)
        Me.Panel1.Controls.Add(Me.txt1Shirt)
        Me.Panel1.Controls.Add(Me.txt1Cape)
        Me.Panel1.Controls.Add(Me.txt1Hat)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(16, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 467)
        Me.Panel1.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(337, 556)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 12)
        Me.Label33.TabIndex = 165
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(4, 485)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "훈장"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(4, 242)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "귀걸이"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 404)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 12)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "뱃지"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "한벌옷"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(4, 323)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "벨트"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "눈장식"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(4, 458)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "어깨장식"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(4, 539)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "기타"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(4, 215)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "신발"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(4, 377)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "보조무기"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 134)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "하의"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(4, 296)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 12)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "펜던트"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "얼굴장식"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 431)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "반지"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 512)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 12)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "펫장비"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 188)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "장갑"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 350)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "주무기"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 107)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "상의"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 269)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 12)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "망토"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "모자"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(282, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "ATT"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(321, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 12)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "ATT%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(235, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "ALL%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(187, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 12)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "보조S%"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(150, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "주S%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(104, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "부스텟"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(61, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "주스텟"
        '
        'txt6Medal
        '
        Me.txt6Medal.Location = New System.Drawing.Point(278, 482)
        Me.txt6Medal.MaxLength = 5
        Me.txt6Medal.Name = "txt6Medal"
        Me.txt6Medal.Size = New System.Drawing.Size(37, 21)
        Me.txt6Medal.TabIndex = 122
        '
        'txt7Etc
        '
        Me.txt7Etc.Location = New System.Drawing.Point(321, 536)
        Me.txt7Etc.MaxLength = 5
        Me.txt7Etc.Name = "txt7Etc"
        Me.txt7Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt7Etc.TabIndex = 123
        '
        'txt6BD
        '
        Me.txt6BD.Location = New System.Drawing.Point(278, 401)
        Me.txt6BD.MaxLength = 5
        Me.txt6BD.Name = "txt6BD"
        Me.txt6BD.Size = New System.Drawing.Size(37, 21)
        Me.txt6BD.TabIndex = 121
        '
        'txt6Belt
        '
        Me.txt6Belt.Location = New System.Drawing.Point(278, 320)
        Me.txt6Belt.MaxLength = 5
        Me.txt6Belt.Name = "txt6Belt"
        Me.txt6Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt6Belt.TabIndex = 119
        '
        'txt6S
        '
        Me.txt6S.Location = New System.Drawing.Point(278, 455)
        Me.txt6S.MaxLength = 5
        Me.txt6S.Name = "txt6S"
        Me.txt6S.Size = New System.Drawing.Size(37, 21)
        Me.txt6S.TabIndex = 125
        '
        'txt6Etc
        '
        Me.txt6Etc.Location = New System.Drawing.Point(278, 536)
        Me.txt6Etc.MaxLength = 5
        Me.txt6Etc.Name = "txt6Etc"
        Me.txt6Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt6Etc.TabIndex = 130
        '
        'txt7WP2
        '
        Me.txt7WP2.Location = New System.Drawing.Point(321, 374)
        Me.txt7WP2.MaxLength = 5
        Me.txt7WP2.Name = "txt7WP2"
        Me.txt7WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt7WP2.TabIndex = 132
        '
        'txt6WP2
        '
        Me.txt6WP2.Location = New System.Drawing.Point(278, 374)
        Me.txt6WP2.MaxLength = 5
        Me.txt6WP2.Name = "txt6WP2"
        Me.txt6WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt6WP2.TabIndex = 132
        '
        'txt6NL
        '
        Me.txt6NL.Location = New System.Drawing.Point(278, 293)
        Me.txt6NL.MaxLength = 5
        Me.txt6NL.Name = "txt6NL"
        Me.txt6NL.Size = New System.Drawing.Size(37, 21)
        Me.txt6NL.TabIndex = 126
        '
        'txt6Face
        '
        Me.txt6Face.Location = New System.Drawing.Point(278, 50)
        Me.txt6Face.MaxLength = 5
        Me.txt6Face.Name = "txt6Face"
        Me.txt6Face.Size = New System.Drawing.Size(37, 21)
        Me.txt6Face.TabIndex = 127
        '
        'txt6Ring
        '
        Me.txt6Ring.Location = New System.Drawing.Point(278, 428)
        Me.txt6Ring.MaxLength = 5
        Me.txt6Ring.Name = "txt6Ring"
        Me.txt6Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt6Ring.TabIndex = 128
        '
        'txt6Pet
        '
        Me.txt6Pet.Location = New System.Drawing.Point(278, 509)
        Me.txt6Pet.MaxLength = 5
        Me.txt6Pet.Name = "txt6Pet"
        Me.txt6Pet.Size = New System.Drawing.Size(37, 21)
        Me.txt6Pet.TabIndex = 117
        '
        'txt6Glove
        '
        Me.txt6Glove.Location = New System.Drawing.Point(278, 185)
        Me.txt6Glove.MaxLength = 5
        Me.txt6Glove.Name = "txt6Glove"
        Me.txt6Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt6Glove.TabIndex = 106
        '
        'txt6WP1
        '
        Me.txt6WP1.Location = New System.Drawing.Point(278, 347)
        Me.txt6WP1.MaxLength = 5
        Me.txt6WP1.Name = "txt6WP1"
        Me.txt6WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt6WP1.TabIndex = 107
        '
        'txt6Hat
        '
        Me.txt6Hat.Location = New System.Drawing.Point(278, 23)
        Me.txt6Hat.MaxLength = 5
        Me.txt6Hat.Name = "txt6Hat"
        Me.txt6Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt6Hat.TabIndex = 102
        '
        'txt7WP1
        '
        Me.txt7WP1.Location = New System.Drawing.Point(321, 347)
        Me.txt7WP1.MaxLength = 5
        Me.txt7WP1.Name = "txt7WP1"
        Me.txt7WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt7WP1.TabIndex = 103
        '
        'txt5Ear
        '
        Me.txt5Ear.Location = New System.Drawing.Point(235, 239)
        Me.txt5Ear.MaxLength = 5
        Me.txt5Ear.Name = "txt5Ear"
        Me.txt5Ear.Size = New System.Drawing.Size(37, 21)
        Me.txt5Ear.TabIndex = 114
        '
        'txt5OA
        '
        Me.txt5OA.Location = New System.Drawing.Point(235, 158)
        Me.txt5OA.MaxLength = 5
        Me.txt5OA.Name = "txt5OA"
        Me.txt5OA.Size = New System.Drawing.Size(37, 21)
        Me.txt5OA.TabIndex = 116
        '
        'txt5Belt
        '
        Me.txt5Belt.Location = New System.Drawing.Point(235, 320)
        Me.txt5Belt.MaxLength = 5
        Me.txt5Belt.Name = "txt5Belt"
        Me.txt5Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt5Belt.TabIndex = 113
        '
        'txt5Eye
        '
        Me.txt5Eye.Location = New System.Drawing.Point(235, 77)
        Me.txt5Eye.MaxLength = 5
        Me.txt5Eye.Name = "txt5Eye"
        Me.txt5Eye.Size = New System.Drawing.Size(37, 21)
        Me.txt5Eye.TabIndex = 110
        '
        'txt5Etc
        '
        Me.txt5Etc.Location = New System.Drawing.Point(235, 536)
        Me.txt5Etc.MaxLength = 5
        Me.txt5Etc.Name = "txt5Etc"
        Me.txt5Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt5Etc.TabIndex = 112
        '
        'txt5Shoes
        '
        Me.txt5Shoes.Location = New System.Drawing.Point(235, 212)
        Me.txt5Shoes.MaxLength = 5
        Me.txt5Shoes.Name = "txt5Shoes"
        Me.txt5Shoes.Size = New System.Drawing.Size(37, 21)
        Me.txt5Shoes.TabIndex = 133
        '
        'txt5WP2
        '
        Me.txt5WP2.Location = New System.Drawing.Point(235, 374)
        Me.txt5WP2.MaxLength = 5
        Me.txt5WP2.Name = "txt5WP2"
        Me.txt5WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt5WP2.TabIndex = 154
        '
        'txt5Pants
        '
        Me.txt5Pants.Location = New System.Drawing.Point(235, 131)
        Me.txt5Pants.MaxLength = 5
        Me.txt5Pants.Name = "txt5Pants"
        Me.txt5Pants.Size = New System.Drawing.Size(37, 21)
        Me.txt5Pants.TabIndex = 155
        '
        'txt5NL
        '
        Me.txt5NL.Location = New System.Drawing.Point(235, 293)
        Me.txt5NL.MaxLength = 5
        Me.txt5NL.Name = "txt5NL"
        Me.txt5NL.Size = New System.Drawing.Size(37, 21)
        Me.txt5NL.TabIndex = 156
        '
        'txt5Ring
        '
        Me.txt5Ring.Location = New System.Drawing.Point(235, 428)
        Me.txt5Ring.MaxLength = 5
        Me.txt5Ring.Name = "txt5Ring"
        Me.txt5Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt5Ring.TabIndex = 150
        '
        'txt5Glove
        '
        Me.txt5Glove.Location = New System.Drawing.Point(235, 185)
        Me.txt5Glove.MaxLength = 5
        Me.txt5Glove.Name = "txt5Glove"
        Me.txt5Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt5Glove.TabIndex = 152
        '
        'txt5WP1
        '
        Me.txt5WP1.Location = New System.Drawing.Point(235, 347)
        Me.txt5WP1.MaxLength = 5
        Me.txt5WP1.Name = "txt5WP1"
        Me.txt5WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt5WP1.TabIndex = 157
        '
        'txt5Shirt
        '
        Me.txt5Shirt.Location = New System.Drawing.Point(235, 104)
        Me.txt5Shirt.MaxLength = 5
        Me.txt5Shirt.Name = "txt5Shirt"
        Me.txt5Shirt.Size = New System.Drawing.Size(37, 21)
        Me.txt5Shirt.TabIndex = 162
        '
        'txt5Cape
        '
        Me.txt5Cape.Location = New System.Drawing.Point(235, 266)
        Me.txt5Cape.MaxLength = 5
        Me.txt5Cape.Name = "txt5Cape"
        Me.txt5Cape.Size = New System.Drawing.Size(37, 21)
        Me.txt5Cape.TabIndex = 163
        '
        'txt5Hat
        '
        Me.txt5Hat.Location = New System.Drawing.Point(235, 23)
        Me.txt5Hat.MaxLength = 5
        Me.txt5Hat.Name = "txt5Hat"
        Me.txt5Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt5Hat.TabIndex = 164
        '
        'txt4Ear
        '
        Me.txt4Ear.Location = New System.Drawing.Point(192, 239)
        Me.txt4Ear.MaxLength = 5
        Me.txt4Ear.Name = "txt4Ear"
        Me.txt4Ear.Size = New System.Drawing.Size(37, 21)
        Me.txt4Ear.TabIndex = 159
        '
        'txt4OA
        '
        Me.txt4OA.Location = New System.Drawing.Point(192, 158)
        Me.txt4OA.MaxLength = 5
        Me.txt4OA.Name = "txt4OA"
        Me.txt4OA.Size = New System.Drawing.Size(37, 21)
        Me.txt4OA.TabIndex = 149
        '
        'txt4Belt
        '
        Me.txt4Belt.Location = New System.Drawing.Point(192, 320)
        Me.txt4Belt.MaxLength = 5
        Me.txt4Belt.Name = "txt4Belt"
        Me.txt4Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt4Belt.TabIndex = 138
        '
        'txt4Eye
        '
        Me.txt4Eye.Location = New System.Drawing.Point(192, 77)
        Me.txt4Eye.MaxLength = 5
        Me.txt4Eye.Name = "txt4Eye"
        Me.txt4Eye.Size = New System.Drawing.Size(37, 21)
        Me.txt4Eye.TabIndex = 139
        '
        'txt4Etc
        '
        Me.txt4Etc.Location = New System.Drawing.Point(192, 536)
        Me.txt4Etc.MaxLength = 5
        Me.txt4Etc.Name = "txt4Etc"
        Me.txt4Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt4Etc.TabIndex = 137
        '
        'txt4Shoes
        '
        Me.txt4Shoes.Location = New System.Drawing.Point(192, 212)
        Me.txt4Shoes.MaxLength = 5
        Me.txt4Shoes.Name = "txt4Shoes"
        Me.txt4Shoes.Size = New System.Drawing.Size(37, 21)
        Me.txt4Shoes.TabIndex = 134
        '
        'txt4WP2
        '
        Me.txt4WP2.Location = New System.Drawing.Point(192, 374)
        Me.txt4WP2.MaxLength = 5
        Me.txt4WP2.Name = "txt4WP2"
        Me.txt4WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt4WP2.TabIndex = 135
        '
        'txt4Pants
        '
        Me.txt4Pants.Location = New System.Drawing.Point(192, 131)
        Me.txt4Pants.MaxLength = 5
        Me.txt4Pants.Name = "txt4Pants"
        Me.txt4Pants.Size = New System.Drawing.Size(37, 21)
        Me.txt4Pants.TabIndex = 136
        '
        'txt4NL
        '
        Me.txt4NL.Location = New System.Drawing.Point(192, 293)
        Me.txt4NL.MaxLength = 5
        Me.txt4NL.Name = "txt4NL"
        Me.txt4NL.Size = New System.Drawing.Size(37, 21)
        Me.txt4NL.TabIndex = 141
        '
        'txt4Ring
        '
        Me.txt4Ring.Location = New System.Drawing.Point(192, 428)
        Me.txt4Ring.MaxLength = 5
        Me.txt4Ring.Name = "txt4Ring"
        Me.txt4Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt4Ring.TabIndex = 147
        '
        'txt4Glove
        '
        Me.txt4Glove.Location = New System.Drawing.Point(192, 185)
        Me.txt4Glove.MaxLength = 5
        Me.txt4Glove.Name = "txt4Glove"
        Me.txt4Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt4Glove.TabIndex = 145
        '
        'txt4WP1
        '
        Me.txt4WP1.Location = New System.Drawing.Point(192, 347)
        Me.txt4WP1.MaxLength = 5
        Me.txt4WP1.Name = "txt4WP1"
        Me.txt4WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt4WP1.TabIndex = 142
        '
        'txt4Shirt
        '
        Me.txt4Shirt.Location = New System.Drawing.Point(192, 104)
        Me.txt4Shirt.MaxLength = 5
        Me.txt4Shirt.Name = "txt4Shirt"
        Me.txt4Shirt.Size = New System.Drawing.Size(37, 21)
        Me.txt4Shirt.TabIndex = 143
        '
        'txt4Cape
        '
        Me.txt4Cape.Location = New System.Drawing.Point(192, 266)
        Me.txt4Cape.MaxLength = 5
        Me.txt4Cape.Name = "txt4Cape"
        Me.txt4Cape.Size = New System.Drawing.Size(37, 21)
        Me.txt4Cape.TabIndex = 144
        '
        'txt4Hat
        '
        Me.txt4Hat.Location = New System.Drawing.Point(192, 23)
        Me.txt4Hat.MaxLength = 5
        Me.txt4Hat.Name = "txt4Hat"
        Me.txt4Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt4Hat.TabIndex = 101
        '
        'txt3Ear
        '
        Me.txt3Ear.Location = New System.Drawing.Point(149, 239)
        Me.txt3Ear.MaxLength = 5
        Me.txt3Ear.Name = "txt3Ear"
        Me.txt3Ear.Size = New System.Drawing.Size(37, 21)
        Me.txt3Ear.TabIndex = 60
        '
        'txt3OA
        '
        Me.txt3OA.Location = New System.Drawing.Point(149, 158)
        Me.txt3OA.MaxLength = 5
        Me.txt3OA.Name = "txt3OA"
        Me.txt3OA.Size = New System.Drawing.Size(37, 21)
        Me.txt3OA.TabIndex = 54
        '
        'txt3Belt
        '
        Me.txt3Belt.Location = New System.Drawing.Point(149, 320)
        Me.txt3Belt.MaxLength = 5
        Me.txt3Belt.Name = "txt3Belt"
        Me.txt3Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt3Belt.TabIndex = 55
        '
        'txt3Eye
        '
        Me.txt3Eye.Location = New System.Drawing.Point(149, 77)
        Me.txt3Eye.MaxLength = 5
        Me.txt3Eye.Name = "txt3Eye"
        Me.txt3Eye.Size = New System.Drawing.Size(37, 21)
        Me.txt3Eye.TabIndex = 56
        '
        'txt3Etc
        '
        Me.txt3Etc.Location = New System.Drawing.Point(149, 536)
        Me.txt3Etc.MaxLength = 5
        Me.txt3Etc.Name = "txt3Etc"
        Me.txt3Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt3Etc.TabIndex = 66
        '
        'txt3Shoes
        '
        Me.txt3Shoes.Location = New System.Drawing.Point(149, 212)
        Me.txt3Shoes.MaxLength = 5
        Me.txt3Shoes.Name = "txt3Shoes"
        Me.txt3Shoes.Size = New System.Drawing.Size(37, 21)
        Me.txt3Shoes.TabIndex = 67
        '
        'txt3WP2
        '
        Me.txt3WP2.Location = New System.Drawing.Point(149, 374)
        Me.txt3WP2.MaxLength = 5
        Me.txt3WP2.Name = "txt3WP2"
        Me.txt3WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt3WP2.TabIndex = 68
        '
        'txt3Pants
        '
        Me.txt3Pants.Location = New System.Drawing.Point(149, 131)
        Me.txt3Pants.MaxLength = 5
        Me.txt3Pants.Name = "txt3Pants"
        Me.txt3Pants.Size = New System.Drawing.Size(37, 21)
        Me.txt3Pants.TabIndex = 65
        '
        'txt3NL
        '
        Me.txt3NL.Location = New System.Drawing.Point(149, 293)
        Me.txt3NL.MaxLength = 5
        Me.txt3NL.Name = "txt3NL"
        Me.txt3NL.Size = New System.Drawing.Size(37, 21)
        Me.txt3NL.TabIndex = 62
        '
        'txt3Ring
        '
        Me.txt3Ring.Location = New System.Drawing.Point(149, 428)
        Me.txt3Ring.MaxLength = 5
        Me.txt3Ring.Name = "txt3Ring"
        Me.txt3Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt3Ring.TabIndex = 64
        '
        'txt3Glove
        '
        Me.txt3Glove.Location = New System.Drawing.Point(149, 185)
        Me.txt3Glove.MaxLength = 5
        Me.txt3Glove.Name = "txt3Glove"
        Me.txt3Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt3Glove.TabIndex = 42
        '
        'txt3WP1
        '
        Me.txt3WP1.Location = New System.Drawing.Point(149, 347)
        Me.txt3WP1.MaxLength = 5
        Me.txt3WP1.Name = "txt3WP1"
        Me.txt3WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt3WP1.TabIndex = 43
        '
        'txt3Shirt
        '
        Me.txt3Shirt.Location = New System.Drawing.Point(149, 104)
        Me.txt3Shirt.MaxLength = 5
        Me.txt3Shirt.Name = "txt3Shirt"
        Me.txt3Shirt.Size = New System.Drawing.Size(37, 21)
        Me.txt3Shirt.TabIndex = 44
        '
        'txt3Cape
        '
        Me.txt3Cape.Location = New System.Drawing.Point(149, 266)
        Me.txt3Cape.MaxLength = 5
        Me.txt3Cape.Name = "txt3Cape"
        Me.txt3Cape.Size = New System.Drawing.Size(37, 21)
        Me.txt3Cape.TabIndex = 41
        '
        'txt3Hat
        '
        Me.txt3Hat.Location = New System.Drawing.Point(149, 23)
        Me.txt3Hat.MaxLength = 5
        Me.txt3Hat.Name = "txt3Hat"
        Me.txt3Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt3Hat.TabIndex = 38
        '
        'txt2Medal
        '
        Me.txt2Medal.Location = New System.Drawing.Point(106, 482)
        Me.txt2Medal.MaxLength = 5
        Me.txt2Medal.Name = "txt2Medal"
        Me.txt2Medal.Size = New System.Drawing.Size(37, 21)
        Me.txt2Medal.TabIndex = 39
        '
        'txt2Ear
        '
        Me.txt2Ear.Location = New System.Drawing.Point(106, 239)
        Me.txt2Ear.MaxLength = 5
        Me.txt2Ear.Name = "txt2Ear"
        Me.txt2Ear.Size = New System.Drawing.Size(37, 21)
        Me.txt2Ear.TabIndex = 45
        '
        'txt2BD
        '
        Me.txt2BD.Location = New System.Drawing.Point(106, 401)
        Me.txt2BD.MaxLength = 5
        Me.txt2BD.Name = "txt2BD"
        Me.txt2BD.Size = New System.Drawing.Size(37, 21)
        Me.txt2BD.TabIndex = 50
        '
        'txt2OA
        '
        Me.txt2OA.Location = New System.Drawing.Point(106, 158)
        Me.txt2OA.MaxLength = 5
        Me.txt2OA.Name = "txt2OA"
        Me.txt2OA.Size = New System.Drawing.Size(37, 21)
        Me.txt2OA.TabIndex = 51
        '
        'txt2Belt
        '
        Me.txt2Belt.Location = New System.Drawing.Point(106, 320)
        Me.txt2Belt.MaxLength = 5
        Me.txt2Belt.Name = "txt2Belt"
        Me.txt2Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt2Belt.TabIndex = 52
        '
        'txt2Eye
        '
        Me.txt2Eye.Location = New System.Drawing.Point(106, 77)
        Me.txt2Eye.MaxLength = 5
        Me.txt2Eye.Name = "txt2Eye"
        Me.txt2Eye.Size = New System.Drawing.Size(37, 21)
        Me.txt2Eye.TabIndex = 49
        '
        'txt2S
        '
        Me.txt2S.Location = New System.Drawing.Point(106, 455)
        Me.txt2S.MaxLength = 5
        Me.txt2S.Name = "txt2S"
        Me.txt2S.Size = New System.Drawing.Size(37, 21)
        Me.txt2S.TabIndex = 46
        '
        'txt2Etc
        '
        Me.txt2Etc.Location = New System.Drawing.Point(106, 536)
        Me.txt2Etc.MaxLength = 5
        Me.txt2Etc.Name = "txt2Etc"
        Me.txt2Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt2Etc.TabIndex = 47
        '
        'txt2Shoes
        '
        Me.txt2Shoes.Location = New System.Drawing.Point(106, 212)
        Me.txt2Shoes.MaxLength = 5
        Me.txt2Shoes.Name = "txt2Shoes"
        Me.txt2Shoes.Size = New System.Drawing.Size(37, 21)
        Me.txt2Shoes.TabIndex = 48
        '
        'txt2WP2
        '
        Me.txt2WP2.Location = New System.Drawing.Point(106, 374)
        Me.txt2WP2.MaxLength = 5
        Me.txt2WP2.Name = "txt2WP2"
        Me.txt2WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt2WP2.TabIndex = 69
        '
        'txt2Pants
        '
        Me.txt2Pants.Location = New System.Drawing.Point(106, 131)
        Me.txt2Pants.MaxLength = 5
        Me.txt2Pants.Name = "txt2Pants"
        Me.txt2Pants.Size = New System.Drawing.Size(37, 21)
        Me.txt2Pants.TabIndex = 90
        '
        'txt2NL
        '
        Me.txt2NL.Location = New System.Drawing.Point(106, 293)
        Me.txt2NL.MaxLength = 5
        Me.txt2NL.Name = "txt2NL"
        Me.txt2NL.Size = New System.Drawing.Size(37, 21)
        Me.txt2NL.TabIndex = 91
        '
        'txt2Face
        '
        Me.txt2Face.Location = New System.Drawing.Point(106, 50)
        Me.txt2Face.MaxLength = 5
        Me.txt2Face.Name = "txt2Face"
        Me.txt2Face.Size = New System.Drawing.Size(37, 21)
        Me.txt2Face.TabIndex = 92
        '
        'txt2Ring
        '
        Me.txt2Ring.Location = New System.Drawing.Point(106, 428)
        Me.txt2Ring.MaxLength = 5
        Me.txt2Ring.Name = "txt2Ring"
        Me.txt2Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt2Ring.TabIndex = 89
        '
        'txt2Pet
        '
        Me.txt2Pet.Location = New System.Drawing.Point(106, 509)
        Me.txt2Pet.MaxLength = 5
        Me.txt2Pet.Name = "txt2Pet"
        Me.txt2Pet.Size = New System.Drawing.Size(37, 21)
        Me.txt2Pet.TabIndex = 86
        '
        'txt2Glove
        '
        Me.txt2Glove.Location = New System.Drawing.Point(106, 185)
        Me.txt2Glove.MaxLength = 5
        Me.txt2Glove.Name = "txt2Glove"
        Me.txt2Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt2Glove.TabIndex = 87
        '
        'txt2WP1
        '
        Me.txt2WP1.Location = New System.Drawing.Point(106, 347)
        Me.txt2WP1.MaxLength = 5
        Me.txt2WP1.Name = "txt2WP1"
        Me.txt2WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt2WP1.TabIndex = 88
        '
        'txt2Shirt
        '
        Me.txt2Shirt.Location = New System.Drawing.Point(106, 104)
        Me.txt2Shirt.MaxLength = 5
        Me.txt2Shirt.Name = "txt2Shirt"
        Me.txt2Shirt.Size = New System.Drawing.Size(37, 21)
        Me.txt2Shirt.TabIndex = 93
        '
        'txt2Cape
        '
        Me.txt2Cape.Location = New System.Drawing.Point(106, 266)
        Me.txt2Cape.MaxLength = 5
        Me.txt2Cape.Name = "txt2Cape"
        Me.txt2Cape.Size = New System.Drawing.Size(37, 21)
        Me.txt2Cape.TabIndex = 98
        '
        'txt2Hat
        '
        Me.txt2Hat.Location = New System.Drawing.Point(106, 23)
        Me.txt2Hat.MaxLength = 5
        Me.txt2Hat.Name = "txt2Hat"
        Me.txt2Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt2Hat.TabIndex = 99
        '
        'txt1Medal
        '
        Me.txt1Medal.Location = New System.Drawing.Point(63, 482)
        Me.txt1Medal.MaxLength = 5
        Me.txt1Medal.Name = "txt1Medal"
        Me.txt1Medal.Size = New System.Drawing.Size(37, 21)
        Me.txt1Medal.TabIndex = 100
        '
        'txt1Ear
        '
        Me.txt1Ear.Location = New System.Drawing.Point(63, 239)
        Me.txt1Ear.MaxLength = 5
        Me.txt1Ear.Name = "txt1Ear"
        Me.txt1Ear.Size = New System.Drawing.Size(37, 21)
        Me.txt1Ear.TabIndex = 94
        '
        'txt1BD
        '
        Me.txt1BD.Location = New System.Drawing.Point(63, 401)
        Me.txt1BD.MaxLength = 5
        Me.txt1BD.Name = "txt1BD"
        Me.txt1BD.Size = New System.Drawing.Size(37, 21)
        Me.txt1BD.TabIndex = 95
        '
        'txt1OA
        '
        Me.txt1OA.Location = New System.Drawing.Point(63, 158)
        Me.txt1OA.MaxLength = 5
        Me.txt1OA.Name = "txt1OA"
        Me.txt1OA.Size = New System.Drawing.Size(37, 21)
        Me.txt1OA.TabIndex = 96
        '
        'txt1Belt
        '
        Me.txt1Belt.Location = New System.Drawing.Point(63, 320)
        Me.txt1Belt.MaxLength = 5
        Me.txt1Belt.Name = "txt1Belt"
        Me.txt1Belt.Size = New System.Drawing.Size(37, 21)
        Me.txt1Belt.TabIndex = 85
        '
        'txt1Eye
        '
        Me.txt1Eye.Location = New System.Drawing.Point(63, 77)
        Me.txt1Eye.MaxLength = 5
        Me.txt1Eye.Name = "txt1Eye"
        Me.txt1Eye.Size = New System.Drawing.Size(37, 21)
        Me.txt1Eye.TabIndex = 74
        '
        'txt1S
        '
        Me.txt1S.Location = New System.Drawing.Point(63, 455)
        Me.txt1S.MaxLength = 5
        Me.txt1S.Name = "txt1S"
        Me.txt1S.Size = New System.Drawing.Size(37, 21)
        Me.txt1S.TabIndex = 75
        '
        'txt1Etc
        '
        Me.txt1Etc.Location = New System.Drawing.Point(63, 536)
        Me.txt1Etc.MaxLength = 5
        Me.txt1Etc.Name = "txt1Etc"
        Me.txt1Etc.Size = New System.Drawing.Size(37, 21)
        Me.txt1Etc.TabIndex = 76
        '
        'txt1Shoes
        '
        Me.txt1Shoes.Location = New System.Drawing.Point(63, 212)
        Me.txt1Shoes.MaxLength = 5
        Me.txt1Shoes.Name = "txt1Shoes"
        Me.txt1Shoes.Size = New System.Drawing.Size(37, 21)
        Me.txt1Shoes.TabIndex = 73
        '
        'txt1WP2
        '
        Me.txt1WP2.Location = New System.Drawing.Point(63, 374)
        Me.txt1WP2.MaxLength = 5
        Me.txt1WP2.Name = "txt1WP2"
        Me.txt1WP2.Size = New System.Drawing.Size(37, 21)
        Me.txt1WP2.TabIndex = 70
        '
        'txt1Pants
        '
        Me.txt1Pants.Location = New System.Drawing.Point(63, 131)
        Me.txt1Pants.MaxLength = 5
        Me.txt1Pants.Name = "txt1Pants"
        Me.txt1Pants.Size = New System.Drawing.Size(37, 21)
        Me.txt1Pants.TabIndex = 71
        '
        'txt1NL
        '
        Me.txt1NL.Location = New System.Drawing.Point(63, 293)
        Me.txt1NL.MaxLength = 5
        Me.txt1NL.Name = "txt1NL"
        Me.txt1NL.Size = New System.Drawing.Size(37, 21)
        Me.txt1NL.TabIndex = 72
        '
        'txt1Face
        '
        Me.txt1Face.Location = New System.Drawing.Point(63, 50)
        Me.txt1Face.MaxLength = 5
        Me.txt1Face.Name = "txt1Face"
        Me.txt1Face.Size = New System.Drawing.Size(37, 21)
        Me.txt1Face.TabIndex = 77
        '
        'txt1Ring
        '
        Me.txt1Ring.Location = New System.Drawing.Point(63, 428)
        Me.txt1Ring.MaxLength = 5
        Me.txt1Ring.Name = "txt1Ring"
        Me.txt1Ring.Size = New System.Drawing.Size(37, 21)
        Me.txt1Ring.TabIndex = 82
        '
        'txt1Pet
        '
        Me.txt1Pet.Location = New System.Drawing.Point(63, 509)
        Me.txt1Pet.MaxLength = 5
        Me.txt1Pet.Name = "txt1Pet"
        Me.txt1Pet.Size = New System.Drawing.Size(37, 21)
        Me.txt1Pet.TabIndex = 83
        '
        'txt1Glove
        '
        Me.txt1Glove.Location = New System.Drawing.Point(63, 185)
        Me.txt1Glove.MaxLength = 5
        Me.txt1Glove.Name = "txt1Glove"
        Me.txt1Glove.Size = New System.Drawing.Size(37, 21)
        Me.txt1Glove.TabIndex = 84
        '
        'txt1WP1
        '
        Me.txt1WP1.Location = New System.Drawing.Point(63, 347)
        Me.txt1WP1.MaxLength = 5
        Me.txt1WP1.Name = "txt1WP1"
        Me.txt1WP1.Size = New System.Drawing.Size(37, 21)
        Me.txt1WP1.TabIndex = 81
        '
        'txt1Shirt
        '
        Me.txt1Shirt.Location = New System.Drawing.Point(63, 104)
        Me.txt1Shirt.MaxLength = 5
        Me.txt1Shirt.Name = "txt1Shirt"
        Me.txt1Shirt.Size = New System.Drawing.Size(37, 21)
        Me.txt1Shirt.TabIndex = 78
        '
        'txt1Cape
        '
        Me.txt1Cape.Location = New System.Drawing.Point(63, 266)
        Me.txt1Cape.MaxLength = 5
        Me.txt1Cape.Name = "txt1Cape"
        Me.txt1Cape.Size = New System.Drawing.Size(37, 21)
        Me.txt1Cape.TabIndex = 79
        '
        'txt1Hat
        '
        Me.txt1Hat.Location = New System.Drawing.Point(63, 23)
        Me.txt1Hat.MaxLength = 5
        Me.txt1Hat.Name = "txt1Hat"
        Me.txt1Hat.Size = New System.Drawing.Size(37, 21)
        Me.txt1Hat.TabIndex = 80
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Enabled = False
        Me.Label29.Location = New System.Drawing.Point(418, 131)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "숙련도"
        '
        'txtBasic
        '
        Me.txtBasic.Enabled = False
        Me.txtBasic.Location = New System.Drawing.Point(466, 128)
        Me.txtBasic.MaxLength = 5
        Me.txtBasic.Name = "txtBasic"
        Me.txtBasic.Size = New System.Drawing.Size(37, 21)
        Me.txtBasic.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDmg)
        Me.GroupBox1.Controls.Add(Me.lblSS)
        Me.GroupBox1.Controls.Add(Me.lblMS)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(412, 158)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(105, 102)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "결과"
        '
        'lblDmg
        '
        Me.lblDmg.AutoSize = True
        Me.lblDmg.Location = New System.Drawing.Point(6, 82)
        Me.lblDmg.Name = "lblDmg"
        Me.lblDmg.Size = New System.Drawing.Size(94, 12)
        Me.lblDmg.TabIndex = 9
        Me.lblDmg.Text = "999999 ~ 999999"
        '
        'lblSS
        '
        Me.lblSS.AutoSize = True
        Me.lblSS.Location = New System.Drawing.Point(51, 33)
        Me.lblSS.Name = "lblSS"
        Me.lblSS.Size = New System.Drawing.Size(48, 12)
        Me.lblSS.TabIndex = 9
        Me.lblSS.Text = "Label38"
        '
        'lblMS
        '
        Me.lblMS.AutoSize = True
        Me.lblMS.Location = New System.Drawing.Point(51, 17)
        Me.lblMS.Name = "lblMS"
        Me.lblMS.Size = New System.Drawing.Size(48, 12)
        Me.lblMS.TabIndex = 9
        Me.lblMS.Text = "Label38"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 67)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(41, 12)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "공격력"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(41, 12)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "부스텟"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 17)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "주스텟"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Items.AddRange(New Object() {"전사", "궁수", "마법사", "캡틴, 메카닉", "바이퍼, 스트라이커", "섀도어, 듀얼블레이더", "나이트로드, 나이트워커"})
        Me.cmbClass.Location = New System.Drawing.Point(16, 12)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(121, 20)
        Me.cmbClass.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(14, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(475, 12)
        Me.Label38.TabIndex = 10
        Me.Label38.Text = "단도, 듀블의 경우 부스텟은 [STR+DEX], 보조무기->방패, 블레이드 따위 (두손무기 X)"
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Enabled = False
        Me.btnCalc.Location = New System.Drawing.Point(412, 266)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(105, 252)
        Me.btnCalc.TabIndex = 11
        Me.btnCalc.Text = "계산"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 530)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtBasic)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpMain)
        Me.Controls.Add(Me.cmbClass)
        Me.Controls.Add(Me.cmbWeapon)
        Me.Controls.Add(Me.Label29)
        Me.MaximumSize = New System.Drawing.Size(539, 672)
        Me.MinimumSize = New System.Drawing.Size(539, 0)
        Me.Name = "frmMain"
        Me.Text = "메이플 스탯공 계산기 - telnolor"
        Me.grpMain.ResumeLayout(False)
        Me.grpMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbWeapon As System.Windows.Forms.ComboBox
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents txtMS As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents tt As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt6Medal As System.Windows.Forms.TextBox
    Friend WithEvents txt6BD As System.Windows.Forms.TextBox
    Friend WithEvents txt6Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt6S As System.Windows.Forms.TextBox
    Friend WithEvents txt6Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt6WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt6NL As System.Windows.Forms.TextBox
    Friend WithEvents txt6Face As System.Windows.Forms.TextBox
    Friend WithEvents txt6Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt6Pet As System.Windows.Forms.TextBox
    Friend WithEvents txt6Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt6WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt6Hat As System.Windows.Forms.TextBox
    Friend WithEvents txt7WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt5Ear As System.Windows.Forms.TextBox
    Friend WithEvents txt5OA As System.Windows.Forms.TextBox
    Friend WithEvents txt5Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt5Eye As System.Windows.Forms.TextBox
    Friend WithEvents txt5Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt5Shoes As System.Windows.Forms.TextBox
    Friend WithEvents txt5WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt5Pants As System.Windows.Forms.TextBox
    Friend WithEvents txt5NL As System.Windows.Forms.TextBox
    Friend WithEvents txt5Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt5Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt5WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt5Shirt As System.Windows.Forms.TextBox
    Friend WithEvents txt5Cape As System.Windows.Forms.TextBox
    Friend WithEvents txt5Hat As System.Windows.Forms.TextBox
    Friend WithEvents txt4Ear As System.Windows.Forms.TextBox
    Friend WithEvents txt4OA As System.Windows.Forms.TextBox
    Friend WithEvents txt4Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt4Eye As System.Windows.Forms.TextBox
    Friend WithEvents txt4Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt4Shoes As System.Windows.Forms.TextBox
    Friend WithEvents txt4WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt4Pants As System.Windows.Forms.TextBox
    Friend WithEvents txt4NL As System.Windows.Forms.TextBox
    Friend WithEvents txt4Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt4Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt4WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt4Shirt As System.Windows.Forms.TextBox
    Friend WithEvents txt4Cape As System.Windows.Forms.TextBox
    Friend WithEvents txt4Hat As System.Windows.Forms.TextBox
    Friend WithEvents txt3Ear As System.Windows.Forms.TextBox
    Friend WithEvents txt3OA As System.Windows.Forms.TextBox
    Friend WithEvents txt3Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt3Eye As System.Windows.Forms.TextBox
    Friend WithEvents txt3Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt3Shoes As System.Windows.Forms.TextBox
    Friend WithEvents txt3WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3Pants As System.Windows.Forms.TextBox
    Friend WithEvents txt3NL As System.Windows.Forms.TextBox
    Friend WithEvents txt3Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt3Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt3WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt3Shirt As System.Windows.Forms.TextBox
    Friend WithEvents txt3Cape As System.Windows.Forms.TextBox
    Friend WithEvents txt3Hat As System.Windows.Forms.TextBox
    Friend WithEvents txt2Medal As System.Windows.Forms.TextBox
    Friend WithEvents txt2Ear As System.Windows.Forms.TextBox
    Friend WithEvents txt2BD As System.Windows.Forms.TextBox
    Friend WithEvents txt2OA As System.Windows.Forms.TextBox
    Friend WithEvents txt2Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt2Eye As System.Windows.Forms.TextBox
    Friend WithEvents txt2S As System.Windows.Forms.TextBox
    Friend WithEvents txt2Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt2Shoes As System.Windows.Forms.TextBox
    Friend WithEvents txt2WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt2Pants As System.Windows.Forms.TextBox
    Friend WithEvents txt2NL As System.Windows.Forms.TextBox
    Friend WithEvents txt2Face As System.Windows.Forms.TextBox
    Friend WithEvents txt2Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt2Pet As System.Windows.Forms.TextBox
    Friend WithEvents txt2Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt2WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2Shirt As System.Windows.Forms.TextBox
    Friend WithEvents txt2Cape As System.Windows.Forms.TextBox
    Friend WithEvents txt2Hat As System.Windows.Forms.TextBox
    Friend WithEvents txt1Medal As System.Windows.Forms.TextBox
    Friend WithEvents txt1Ear As System.Windows.Forms.TextBox
    Friend WithEvents txt1BD As System.Windows.Forms.TextBox
    Friend WithEvents txt1OA As System.Windows.Forms.TextBox
    Friend WithEvents txt1Belt As System.Windows.Forms.TextBox
    Friend WithEvents txt1Eye As System.Windows.Forms.TextBox
    Friend WithEvents txt1S As System.Windows.Forms.TextBox
    Friend WithEvents txt1Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt1Shoes As System.Windows.Forms.TextBox
    Friend WithEvents txt1WP2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1Pants As System.Windows.Forms.TextBox
    Friend WithEvents txt1NL As System.Windows.Forms.TextBox
    Friend WithEvents txt1Face As System.Windows.Forms.TextBox
    Friend WithEvents txt1Ring As System.Windows.Forms.TextBox
    Friend WithEvents txt1Pet As System.Windows.Forms.TextBox
    Friend WithEvents txt1Glove As System.Windows.Forms.TextBox
    Friend WithEvents txt1WP1 As System.Windows.Forms.TextBox
    Friend WithEvents txt1Shirt As System.Windows.Forms.TextBox
    Friend WithEvents txt1Cape As System.Windows.Forms.TextBox
    Friend WithEvents txt1Hat As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt7Etc As System.Windows.Forms.TextBox
    Friend WithEvents txt7WP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtBasic As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSS As System.Windows.Forms.Label
    Friend WithEvents lblMS As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblDmg As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As System.Windows.Forms.Button

End Class
