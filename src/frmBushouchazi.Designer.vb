<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBushouchazi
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel43 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel44 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel45 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel46 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel48 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel51 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel52 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel53 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel54 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel55 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel56 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel57 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel58 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel59 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel60 = New System.Windows.Forms.LinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel61 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel62 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel63 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel64 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel65 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel66 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel67 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel68 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel69 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel70 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel71 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel72 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel73 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel74 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel75 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel76 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel77 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel78 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel79 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel80 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel81 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel82 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel83 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel84 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel85 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel86 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel87 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel88 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel89 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel90 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel91 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel92 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel93 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel94 = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkLabel95 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel96 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel97 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel98 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel99 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel100 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel101 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel102 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel103 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel104 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel105 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel106 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel107 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel108 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel109 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel110 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel111 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel112 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel113 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel114 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel115 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel116 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel117 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LinkLabel118 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel119 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel120 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel121 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel122 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel123 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel124 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel125 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel126 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel127 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel128 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel129 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel130 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel131 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel132 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel133 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel134 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel135 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel136 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel137 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel138 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel139 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel140 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel141 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel142 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel143 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel144 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel145 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel146 = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LinkLabel147 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel148 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel149 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel150 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel151 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel152 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel153 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel154 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel155 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel156 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel157 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel158 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel159 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel160 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel161 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel162 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel163 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel164 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel165 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel166 = New System.Windows.Forms.LinkLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LinkLabel167 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel168 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel169 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel170 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel171 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel172 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel173 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel174 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel175 = New System.Windows.Forms.LinkLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LinkLabel176 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel177 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel178 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel179 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel180 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel181 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel182 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel183 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel184 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel185 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel186 = New System.Windows.Forms.LinkLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LinkLabel187 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel188 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel189 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel190 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel191 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel192 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel193 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel194 = New System.Windows.Forms.LinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LinkLabel195 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel196 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel197 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel198 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel199 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel200 = New System.Windows.Forms.LinkLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LinkLabel201 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel202 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel203 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel204 = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LinkLabel205 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel206 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel207 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel208 = New System.Windows.Forms.LinkLabel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LinkLabel209 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel210 = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LinkLabel211 = New System.Windows.Forms.LinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LinkLabel212 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel213 = New System.Windows.Forms.LinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LinkLabel214 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 520)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(552, 490)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "部首"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(546, 40)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 16)
        Me.Label1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 16)
        Me.Label2.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.LinkLabel3)
        Me.Panel2.Controls.Add(Me.LinkLabel4)
        Me.Panel2.Controls.Add(Me.LinkLabel5)
        Me.Panel2.Controls.Add(Me.LinkLabel6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.LinkLabel7)
        Me.Panel2.Controls.Add(Me.LinkLabel8)
        Me.Panel2.Controls.Add(Me.LinkLabel9)
        Me.Panel2.Controls.Add(Me.LinkLabel10)
        Me.Panel2.Controls.Add(Me.LinkLabel11)
        Me.Panel2.Controls.Add(Me.LinkLabel12)
        Me.Panel2.Controls.Add(Me.LinkLabel13)
        Me.Panel2.Controls.Add(Me.LinkLabel14)
        Me.Panel2.Controls.Add(Me.LinkLabel15)
        Me.Panel2.Controls.Add(Me.LinkLabel16)
        Me.Panel2.Controls.Add(Me.LinkLabel17)
        Me.Panel2.Controls.Add(Me.LinkLabel18)
        Me.Panel2.Controls.Add(Me.LinkLabel19)
        Me.Panel2.Controls.Add(Me.LinkLabel20)
        Me.Panel2.Controls.Add(Me.LinkLabel21)
        Me.Panel2.Controls.Add(Me.LinkLabel22)
        Me.Panel2.Controls.Add(Me.LinkLabel23)
        Me.Panel2.Controls.Add(Me.LinkLabel24)
        Me.Panel2.Controls.Add(Me.LinkLabel25)
        Me.Panel2.Controls.Add(Me.LinkLabel26)
        Me.Panel2.Controls.Add(Me.LinkLabel27)
        Me.Panel2.Controls.Add(Me.LinkLabel28)
        Me.Panel2.Controls.Add(Me.LinkLabel29)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.LinkLabel30)
        Me.Panel2.Controls.Add(Me.LinkLabel31)
        Me.Panel2.Controls.Add(Me.LinkLabel32)
        Me.Panel2.Controls.Add(Me.LinkLabel33)
        Me.Panel2.Controls.Add(Me.LinkLabel34)
        Me.Panel2.Controls.Add(Me.LinkLabel35)
        Me.Panel2.Controls.Add(Me.LinkLabel36)
        Me.Panel2.Controls.Add(Me.LinkLabel37)
        Me.Panel2.Controls.Add(Me.LinkLabel38)
        Me.Panel2.Controls.Add(Me.LinkLabel39)
        Me.Panel2.Controls.Add(Me.LinkLabel40)
        Me.Panel2.Controls.Add(Me.LinkLabel41)
        Me.Panel2.Controls.Add(Me.LinkLabel42)
        Me.Panel2.Controls.Add(Me.LinkLabel43)
        Me.Panel2.Controls.Add(Me.LinkLabel44)
        Me.Panel2.Controls.Add(Me.LinkLabel45)
        Me.Panel2.Controls.Add(Me.LinkLabel46)
        Me.Panel2.Controls.Add(Me.LinkLabel47)
        Me.Panel2.Controls.Add(Me.LinkLabel48)
        Me.Panel2.Controls.Add(Me.LinkLabel49)
        Me.Panel2.Controls.Add(Me.LinkLabel50)
        Me.Panel2.Controls.Add(Me.LinkLabel51)
        Me.Panel2.Controls.Add(Me.LinkLabel52)
        Me.Panel2.Controls.Add(Me.LinkLabel53)
        Me.Panel2.Controls.Add(Me.LinkLabel54)
        Me.Panel2.Controls.Add(Me.LinkLabel55)
        Me.Panel2.Controls.Add(Me.LinkLabel56)
        Me.Panel2.Controls.Add(Me.LinkLabel57)
        Me.Panel2.Controls.Add(Me.LinkLabel58)
        Me.Panel2.Controls.Add(Me.LinkLabel59)
        Me.Panel2.Controls.Add(Me.LinkLabel60)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.LinkLabel61)
        Me.Panel2.Controls.Add(Me.LinkLabel62)
        Me.Panel2.Controls.Add(Me.LinkLabel63)
        Me.Panel2.Controls.Add(Me.LinkLabel64)
        Me.Panel2.Controls.Add(Me.LinkLabel65)
        Me.Panel2.Controls.Add(Me.LinkLabel66)
        Me.Panel2.Controls.Add(Me.LinkLabel67)
        Me.Panel2.Controls.Add(Me.LinkLabel68)
        Me.Panel2.Controls.Add(Me.LinkLabel69)
        Me.Panel2.Controls.Add(Me.LinkLabel70)
        Me.Panel2.Controls.Add(Me.LinkLabel71)
        Me.Panel2.Controls.Add(Me.LinkLabel72)
        Me.Panel2.Controls.Add(Me.LinkLabel73)
        Me.Panel2.Controls.Add(Me.LinkLabel74)
        Me.Panel2.Controls.Add(Me.LinkLabel75)
        Me.Panel2.Controls.Add(Me.LinkLabel76)
        Me.Panel2.Controls.Add(Me.LinkLabel77)
        Me.Panel2.Controls.Add(Me.LinkLabel78)
        Me.Panel2.Controls.Add(Me.LinkLabel79)
        Me.Panel2.Controls.Add(Me.LinkLabel80)
        Me.Panel2.Controls.Add(Me.LinkLabel81)
        Me.Panel2.Controls.Add(Me.LinkLabel82)
        Me.Panel2.Controls.Add(Me.LinkLabel83)
        Me.Panel2.Controls.Add(Me.LinkLabel84)
        Me.Panel2.Controls.Add(Me.LinkLabel85)
        Me.Panel2.Controls.Add(Me.LinkLabel86)
        Me.Panel2.Controls.Add(Me.LinkLabel87)
        Me.Panel2.Controls.Add(Me.LinkLabel88)
        Me.Panel2.Controls.Add(Me.LinkLabel89)
        Me.Panel2.Controls.Add(Me.LinkLabel90)
        Me.Panel2.Controls.Add(Me.LinkLabel91)
        Me.Panel2.Controls.Add(Me.LinkLabel92)
        Me.Panel2.Controls.Add(Me.LinkLabel93)
        Me.Panel2.Controls.Add(Me.LinkLabel94)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.LinkLabel95)
        Me.Panel2.Controls.Add(Me.LinkLabel96)
        Me.Panel2.Controls.Add(Me.LinkLabel97)
        Me.Panel2.Controls.Add(Me.LinkLabel98)
        Me.Panel2.Controls.Add(Me.LinkLabel99)
        Me.Panel2.Controls.Add(Me.LinkLabel100)
        Me.Panel2.Controls.Add(Me.LinkLabel101)
        Me.Panel2.Controls.Add(Me.LinkLabel102)
        Me.Panel2.Controls.Add(Me.LinkLabel103)
        Me.Panel2.Controls.Add(Me.LinkLabel104)
        Me.Panel2.Controls.Add(Me.LinkLabel105)
        Me.Panel2.Controls.Add(Me.LinkLabel106)
        Me.Panel2.Controls.Add(Me.LinkLabel107)
        Me.Panel2.Controls.Add(Me.LinkLabel108)
        Me.Panel2.Controls.Add(Me.LinkLabel109)
        Me.Panel2.Controls.Add(Me.LinkLabel110)
        Me.Panel2.Controls.Add(Me.LinkLabel111)
        Me.Panel2.Controls.Add(Me.LinkLabel112)
        Me.Panel2.Controls.Add(Me.LinkLabel113)
        Me.Panel2.Controls.Add(Me.LinkLabel114)
        Me.Panel2.Controls.Add(Me.LinkLabel115)
        Me.Panel2.Controls.Add(Me.LinkLabel116)
        Me.Panel2.Controls.Add(Me.LinkLabel117)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.LinkLabel118)
        Me.Panel2.Controls.Add(Me.LinkLabel119)
        Me.Panel2.Controls.Add(Me.LinkLabel120)
        Me.Panel2.Controls.Add(Me.LinkLabel121)
        Me.Panel2.Controls.Add(Me.LinkLabel122)
        Me.Panel2.Controls.Add(Me.LinkLabel123)
        Me.Panel2.Controls.Add(Me.LinkLabel124)
        Me.Panel2.Controls.Add(Me.LinkLabel125)
        Me.Panel2.Controls.Add(Me.LinkLabel126)
        Me.Panel2.Controls.Add(Me.LinkLabel127)
        Me.Panel2.Controls.Add(Me.LinkLabel128)
        Me.Panel2.Controls.Add(Me.LinkLabel129)
        Me.Panel2.Controls.Add(Me.LinkLabel130)
        Me.Panel2.Controls.Add(Me.LinkLabel131)
        Me.Panel2.Controls.Add(Me.LinkLabel132)
        Me.Panel2.Controls.Add(Me.LinkLabel133)
        Me.Panel2.Controls.Add(Me.LinkLabel134)
        Me.Panel2.Controls.Add(Me.LinkLabel135)
        Me.Panel2.Controls.Add(Me.LinkLabel136)
        Me.Panel2.Controls.Add(Me.LinkLabel137)
        Me.Panel2.Controls.Add(Me.LinkLabel138)
        Me.Panel2.Controls.Add(Me.LinkLabel139)
        Me.Panel2.Controls.Add(Me.LinkLabel140)
        Me.Panel2.Controls.Add(Me.LinkLabel141)
        Me.Panel2.Controls.Add(Me.LinkLabel142)
        Me.Panel2.Controls.Add(Me.LinkLabel143)
        Me.Panel2.Controls.Add(Me.LinkLabel144)
        Me.Panel2.Controls.Add(Me.LinkLabel145)
        Me.Panel2.Controls.Add(Me.LinkLabel146)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.LinkLabel147)
        Me.Panel2.Controls.Add(Me.LinkLabel148)
        Me.Panel2.Controls.Add(Me.LinkLabel149)
        Me.Panel2.Controls.Add(Me.LinkLabel150)
        Me.Panel2.Controls.Add(Me.LinkLabel151)
        Me.Panel2.Controls.Add(Me.LinkLabel152)
        Me.Panel2.Controls.Add(Me.LinkLabel153)
        Me.Panel2.Controls.Add(Me.LinkLabel154)
        Me.Panel2.Controls.Add(Me.LinkLabel155)
        Me.Panel2.Controls.Add(Me.LinkLabel156)
        Me.Panel2.Controls.Add(Me.LinkLabel157)
        Me.Panel2.Controls.Add(Me.LinkLabel158)
        Me.Panel2.Controls.Add(Me.LinkLabel159)
        Me.Panel2.Controls.Add(Me.LinkLabel160)
        Me.Panel2.Controls.Add(Me.LinkLabel161)
        Me.Panel2.Controls.Add(Me.LinkLabel162)
        Me.Panel2.Controls.Add(Me.LinkLabel163)
        Me.Panel2.Controls.Add(Me.LinkLabel164)
        Me.Panel2.Controls.Add(Me.LinkLabel165)
        Me.Panel2.Controls.Add(Me.LinkLabel166)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.LinkLabel167)
        Me.Panel2.Controls.Add(Me.LinkLabel168)
        Me.Panel2.Controls.Add(Me.LinkLabel169)
        Me.Panel2.Controls.Add(Me.LinkLabel170)
        Me.Panel2.Controls.Add(Me.LinkLabel171)
        Me.Panel2.Controls.Add(Me.LinkLabel172)
        Me.Panel2.Controls.Add(Me.LinkLabel173)
        Me.Panel2.Controls.Add(Me.LinkLabel174)
        Me.Panel2.Controls.Add(Me.LinkLabel175)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.LinkLabel176)
        Me.Panel2.Controls.Add(Me.LinkLabel177)
        Me.Panel2.Controls.Add(Me.LinkLabel178)
        Me.Panel2.Controls.Add(Me.LinkLabel179)
        Me.Panel2.Controls.Add(Me.LinkLabel180)
        Me.Panel2.Controls.Add(Me.LinkLabel181)
        Me.Panel2.Controls.Add(Me.LinkLabel182)
        Me.Panel2.Controls.Add(Me.LinkLabel183)
        Me.Panel2.Controls.Add(Me.LinkLabel184)
        Me.Panel2.Controls.Add(Me.LinkLabel185)
        Me.Panel2.Controls.Add(Me.LinkLabel186)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.LinkLabel187)
        Me.Panel2.Controls.Add(Me.LinkLabel188)
        Me.Panel2.Controls.Add(Me.LinkLabel189)
        Me.Panel2.Controls.Add(Me.LinkLabel190)
        Me.Panel2.Controls.Add(Me.LinkLabel191)
        Me.Panel2.Controls.Add(Me.LinkLabel192)
        Me.Panel2.Controls.Add(Me.LinkLabel193)
        Me.Panel2.Controls.Add(Me.LinkLabel194)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.LinkLabel195)
        Me.Panel2.Controls.Add(Me.LinkLabel196)
        Me.Panel2.Controls.Add(Me.LinkLabel197)
        Me.Panel2.Controls.Add(Me.LinkLabel198)
        Me.Panel2.Controls.Add(Me.LinkLabel199)
        Me.Panel2.Controls.Add(Me.LinkLabel200)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.LinkLabel201)
        Me.Panel2.Controls.Add(Me.LinkLabel202)
        Me.Panel2.Controls.Add(Me.LinkLabel203)
        Me.Panel2.Controls.Add(Me.LinkLabel204)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.LinkLabel205)
        Me.Panel2.Controls.Add(Me.LinkLabel206)
        Me.Panel2.Controls.Add(Me.LinkLabel207)
        Me.Panel2.Controls.Add(Me.LinkLabel208)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.LinkLabel209)
        Me.Panel2.Controls.Add(Me.LinkLabel210)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.LinkLabel211)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.LinkLabel212)
        Me.Panel2.Controls.Add(Me.LinkLabel213)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.LinkLabel214)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(546, 444)
        Me.Panel2.TabIndex = 1
        '
        'frmBushouchazi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 520)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmBushouchazi"
        Me.Text = "部首查字"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel53 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel52 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel51 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel50 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel49 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel48 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel47 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel46 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel45 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel44 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel43 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel42 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel41 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel40 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel39 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel38 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel37 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel62 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel61 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel60 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel59 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel58 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel57 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel56 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel55 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel54 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel69 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel68 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel67 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel66 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel65 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel64 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel63 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel81 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel80 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel79 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel78 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel77 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel76 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel75 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel74 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel73 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel72 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel71 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel70 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel94 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel93 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel92 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel91 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel90 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel89 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel88 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel87 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel86 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel85 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel84 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel83 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel82 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel108 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel107 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel106 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel105 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel104 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel103 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel102 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel101 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel100 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel99 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel98 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel97 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel96 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel95 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel109 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel134 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel133 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel132 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel131 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel130 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel129 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel128 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel127 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel126 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel125 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel124 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel123 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel122 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel121 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel120 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel119 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel118 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel117 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel116 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel115 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel114 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel113 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel112 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel111 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel110 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel138 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel137 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel136 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel135 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel155 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel154 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel153 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel152 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel151 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel150 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel149 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel148 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel147 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel146 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel145 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel144 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel143 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel142 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel141 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel140 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel139 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel156 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel164 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel163 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel162 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel161 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel160 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel159 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel158 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel157 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel175 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel174 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel173 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel172 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel171 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel170 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel169 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel168 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel167 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel166 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel165 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel176 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel184 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel183 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel182 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel181 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel180 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel179 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel178 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel177 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel186 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel185 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel197 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel196 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel195 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel194 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel193 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel192 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel191 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel190 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel189 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel188 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel187 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel209 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel208 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel207 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel206 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel205 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel204 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel203 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel202 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel201 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel200 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel199 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel198 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel210 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel211 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel212 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel213 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel214 As System.Windows.Forms.LinkLabel

End Class
