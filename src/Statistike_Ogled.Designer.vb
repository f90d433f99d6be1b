<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistike_Ogled
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OPOMBA: naslednji postopek je zahtevan s strani načrtovalca Windows obrazcev
    'Uporabite lahko Windows Form Designer (Načrtovalec Windows obrazcev).  
    'Ne uporabljajte urejevalca kode za spreminjanje.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistike_Ogled))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Chart14 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Chart3 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Chart2 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Chart1 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Chart6 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Chart5 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Chart4 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Chart7 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Chart9 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Chart10 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Chart11 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Chart8 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Chart12 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Chart15 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Chart13 = New SoftwareFX.ChartFX.Lite.Chart()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(870, 644)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(862, 617)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Letni povzetek"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label218)
        Me.GroupBox13.Controls.Add(Me.Label197)
        Me.GroupBox13.Controls.Add(Me.Label198)
        Me.GroupBox13.Controls.Add(Me.Label199)
        Me.GroupBox13.Controls.Add(Me.Label200)
        Me.GroupBox13.Controls.Add(Me.Label201)
        Me.GroupBox13.Controls.Add(Me.Label202)
        Me.GroupBox13.Controls.Add(Me.Label203)
        Me.GroupBox13.Controls.Add(Me.Label204)
        Me.GroupBox13.Controls.Add(Me.Label205)
        Me.GroupBox13.Controls.Add(Me.Label206)
        Me.GroupBox13.Controls.Add(Me.Label207)
        Me.GroupBox13.Controls.Add(Me.Label208)
        Me.GroupBox13.Controls.Add(Me.Label209)
        Me.GroupBox13.Controls.Add(Me.Label210)
        Me.GroupBox13.Controls.Add(Me.Label217)
        Me.GroupBox13.Location = New System.Drawing.Point(16, 457)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(828, 143)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Maksimalna količina popitega"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(286, 112)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(28, 13)
        Me.Label218.TabIndex = 92
        Me.Label218.Text = "0 dL"
        '
        'Label197
        '
        Me.Label197.Image = My.Resources.Resources.drink
        Me.Label197.Location = New System.Drawing.Point(22, 88)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(16, 16)
        Me.Label197.TabIndex = 71
        '
        'Label198
        '
        Me.Label198.Image = My.Resources.Resources.drink
        Me.Label198.Location = New System.Drawing.Point(22, 71)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(16, 16)
        Me.Label198.TabIndex = 70
        '
        'Label199
        '
        Me.Label199.Image = My.Resources.Resources.drink
        Me.Label199.Location = New System.Drawing.Point(22, 52)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(16, 16)
        Me.Label199.TabIndex = 69
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label200.Location = New System.Drawing.Point(43, 53)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(31, 13)
        Me.Label200.TabIndex = 66
        Me.Label200.Text = "Vino:"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label201.Location = New System.Drawing.Point(43, 71)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(31, 13)
        Me.Label201.TabIndex = 67
        Me.Label201.Text = "Pivo:"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label202.Location = New System.Drawing.Point(43, 89)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(41, 13)
        Me.Label202.TabIndex = 68
        Me.Label202.Text = "Žgano:"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Location = New System.Drawing.Point(286, 53)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(22, 13)
        Me.Label203.TabIndex = 53
        Me.Label203.Text = "0 L"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(286, 71)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(22, 13)
        Me.Label204.TabIndex = 52
        Me.Label204.Text = "0 L"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(286, 89)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(22, 13)
        Me.Label205.TabIndex = 51
        Me.Label205.Text = "0 L"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(286, 33)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(66, 13)
        Me.Label206.TabIndex = 50
        Me.Label206.Text = "Čisti alkohol:"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(22, 33)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(117, 13)
        Me.Label207.TabIndex = 49
        Me.Label207.Text = "Največ si spil 1.1.2008:"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(90, 89)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(28, 13)
        Me.Label208.TabIndex = 47
        Me.Label208.Text = "0 dL"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(90, 71)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(28, 13)
        Me.Label209.TabIndex = 46
        Me.Label209.Text = "0 dL"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(90, 53)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(28, 13)
        Me.Label210.TabIndex = 45
        Me.Label210.Text = "0 dL"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(286, 95)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(91, 13)
        Me.Label217.TabIndex = 91
        Me.Label217.Text = "______________"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label216)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label186)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.Label185)
        Me.GroupBox2.Controls.Add(Me.Label180)
        Me.GroupBox2.Controls.Add(Me.Label184)
        Me.GroupBox2.Controls.Add(Me.Label181)
        Me.GroupBox2.Controls.Add(Me.Label183)
        Me.GroupBox2.Controls.Add(Me.Label182)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label171)
        Me.GroupBox2.Controls.Add(Me.Label172)
        Me.GroupBox2.Controls.Add(Me.Label173)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label168)
        Me.GroupBox2.Controls.Add(Me.Label169)
        Me.GroupBox2.Controls.Add(Me.Label170)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label214)
        Me.GroupBox2.Controls.Add(Me.Label215)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(828, 267)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Povprečje"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(286, 232)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(28, 13)
        Me.Label216.TabIndex = 91
        Me.Label216.Text = "0 dL"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(286, 112)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(28, 13)
        Me.Label213.TabIndex = 89
        Me.Label213.Text = "0 dL"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(286, 209)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(28, 13)
        Me.Label186.TabIndex = 87
        Me.Label186.Text = "0 dL"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(286, 53)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(28, 13)
        Me.Label80.TabIndex = 87
        Me.Label80.Text = "0 dL"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(286, 191)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(28, 13)
        Me.Label185.TabIndex = 86
        Me.Label185.Text = "0 dL"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(286, 71)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(28, 13)
        Me.Label180.TabIndex = 86
        Me.Label180.Text = "0 dL"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(286, 173)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(28, 13)
        Me.Label184.TabIndex = 85
        Me.Label184.Text = "0 dL"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(286, 89)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(28, 13)
        Me.Label181.TabIndex = 85
        Me.Label181.Text = "0 dL"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(286, 153)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(66, 13)
        Me.Label183.TabIndex = 84
        Me.Label183.Text = "Čisti alkohol:"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(286, 33)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(66, 13)
        Me.Label182.TabIndex = 84
        Me.Label182.Text = "Čisti alkohol:"
        '
        'Label17
        '
        Me.Label17.Image = My.Resources.Resources.drink
        Me.Label17.Location = New System.Drawing.Point(18, 209)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 83
        '
        'Label18
        '
        Me.Label18.Image = My.Resources.Resources.drink
        Me.Label18.Location = New System.Drawing.Point(18, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 16)
        Me.Label18.TabIndex = 82
        '
        'Label20
        '
        Me.Label20.Image = My.Resources.Resources.drink
        Me.Label20.Location = New System.Drawing.Point(18, 173)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 81
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label171.Location = New System.Drawing.Point(39, 174)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(31, 13)
        Me.Label171.TabIndex = 78
        Me.Label171.Text = "Vino:"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label172.Location = New System.Drawing.Point(39, 192)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(31, 13)
        Me.Label172.TabIndex = 79
        Me.Label172.Text = "Pivo:"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label173.Location = New System.Drawing.Point(39, 210)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(41, 13)
        Me.Label173.TabIndex = 80
        Me.Label173.Text = "Žgano:"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Image = My.Resources.Resources.drink
        Me.Label8.Location = New System.Drawing.Point(18, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 77
        '
        'Label9
        '
        Me.Label9.Image = My.Resources.Resources.drink
        Me.Label9.Location = New System.Drawing.Point(18, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 76
        '
        'Label11
        '
        Me.Label11.Image = My.Resources.Resources.drink
        Me.Label11.Location = New System.Drawing.Point(18, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 75
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label168.Location = New System.Drawing.Point(39, 53)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(31, 13)
        Me.Label168.TabIndex = 72
        Me.Label168.Text = "Vino:"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label169.Location = New System.Drawing.Point(39, 71)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(31, 13)
        Me.Label169.TabIndex = 73
        Me.Label169.Text = "Pivo:"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label170.Location = New System.Drawing.Point(39, 89)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(41, 13)
        Me.Label170.TabIndex = 74
        Me.Label170.Text = "Žgano:"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Na povprečni dan v letu pride:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(86, 209)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 13)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "0 dL"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(86, 191)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "0 dL"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(86, 173)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "0 dL"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 13)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Na povprečni zabavi spiješ:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(86, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "0 dL"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(86, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "0 dL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(86, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "0 dL"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(286, 95)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(91, 13)
        Me.Label214.TabIndex = 88
        Me.Label214.Text = "______________"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(286, 215)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(91, 13)
        Me.Label215.TabIndex = 90
        Me.Label215.Text = "______________"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label212)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label165)
        Me.GroupBox1.Controls.Add(Me.Label166)
        Me.GroupBox1.Controls.Add(Me.Label167)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.Label141)
        Me.GroupBox1.Controls.Add(Me.Label142)
        Me.GroupBox1.Controls.Add(Me.Label139)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label211)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(828, 145)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Letna količina popitega"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(286, 112)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(22, 13)
        Me.Label212.TabIndex = 73
        Me.Label212.Text = "0 L"
        '
        'Label3
        '
        Me.Label3.Image = My.Resources.Resources.drink
        Me.Label3.Location = New System.Drawing.Point(22, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 16)
        Me.Label3.TabIndex = 71
        '
        'Label4
        '
        Me.Label4.Image = My.Resources.Resources.drink
        Me.Label4.Location = New System.Drawing.Point(22, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 16)
        Me.Label4.TabIndex = 70
        '
        'Label5
        '
        Me.Label5.Image = My.Resources.Resources.drink
        Me.Label5.Location = New System.Drawing.Point(22, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 69
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label165.Location = New System.Drawing.Point(43, 53)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(31, 13)
        Me.Label165.TabIndex = 66
        Me.Label165.Text = "Vino:"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label166.Location = New System.Drawing.Point(43, 71)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(31, 13)
        Me.Label166.TabIndex = 67
        Me.Label166.Text = "Pivo:"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label167.Location = New System.Drawing.Point(43, 89)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(41, 13)
        Me.Label167.TabIndex = 68
        Me.Label167.Text = "Žgano:"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(286, 53)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(22, 13)
        Me.Label140.TabIndex = 53
        Me.Label140.Text = "0 L"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(286, 71)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 13)
        Me.Label141.TabIndex = 52
        Me.Label141.Text = "0 L"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(286, 89)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 13)
        Me.Label142.TabIndex = 51
        Me.Label142.Text = "0 L"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(286, 33)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(66, 13)
        Me.Label139.TabIndex = 50
        Me.Label139.Text = "Čisti alkohol:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Količina popitega:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(90, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "0 L"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(90, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "0 L"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "0 L"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(286, 95)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(91, 13)
        Me.Label211.TabIndex = 72
        Me.Label211.Text = "______________"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(862, 617)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Primerjave"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Chart14)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label177)
        Me.GroupBox3.Controls.Add(Me.Label178)
        Me.GroupBox3.Controls.Add(Me.Label179)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label174)
        Me.GroupBox3.Controls.Add(Me.Label175)
        Me.GroupBox3.Controls.Add(Me.Label176)
        Me.GroupBox3.Controls.Add(Me.Label154)
        Me.GroupBox3.Controls.Add(Me.Label153)
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.Label150)
        Me.GroupBox3.Controls.Add(Me.Label143)
        Me.GroupBox3.Controls.Add(Me.Label144)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.Chart3)
        Me.GroupBox3.Controls.Add(Me.Chart2)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Chart1)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(828, 586)
        Me.GroupBox3.TabIndex = 50
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Letna količina popitega v primerjavi z državnim povprečjem"
        '
        'Chart14
        '
        Me.Chart14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart14.InsideColor = System.Drawing.Color.White
        Me.Chart14.Location = New System.Drawing.Point(630, 35)
        Me.Chart14.Name = "Chart14"
        Me.Chart14.NSeries = 0
        Me.Chart14.NValues = 0
        Me.Chart14.PointLabels = True
        Me.Chart14.Size = New System.Drawing.Size(180, 534)
        Me.Chart14.TabIndex = 88
        '
        'Label30
        '
        Me.Label30.Image = My.Resources.Resources.drink
        Me.Label30.Location = New System.Drawing.Point(22, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 16)
        Me.Label30.TabIndex = 87
        '
        'Label31
        '
        Me.Label31.Image = My.Resources.Resources.drink
        Me.Label31.Location = New System.Drawing.Point(22, 165)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 16)
        Me.Label31.TabIndex = 86
        '
        'Label33
        '
        Me.Label33.Image = My.Resources.Resources.drink
        Me.Label33.Location = New System.Drawing.Point(22, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 16)
        Me.Label33.TabIndex = 85
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label177.Location = New System.Drawing.Point(43, 147)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(31, 13)
        Me.Label177.TabIndex = 82
        Me.Label177.Text = "Vino:"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label178.Location = New System.Drawing.Point(43, 165)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(31, 13)
        Me.Label178.TabIndex = 83
        Me.Label178.Text = "Pivo:"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label179.Location = New System.Drawing.Point(43, 183)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(41, 13)
        Me.Label179.TabIndex = 84
        Me.Label179.Text = "Žgano:"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Image = My.Resources.Resources.drink
        Me.Label24.Location = New System.Drawing.Point(22, 90)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 81
        '
        'Label25
        '
        Me.Label25.Image = My.Resources.Resources.drink
        Me.Label25.Location = New System.Drawing.Point(22, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 80
        '
        'Label27
        '
        Me.Label27.Image = My.Resources.Resources.drink
        Me.Label27.Location = New System.Drawing.Point(22, 54)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 16)
        Me.Label27.TabIndex = 79
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label174.Location = New System.Drawing.Point(43, 55)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(31, 13)
        Me.Label174.TabIndex = 76
        Me.Label174.Text = "Vino:"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label175.Location = New System.Drawing.Point(43, 73)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(31, 13)
        Me.Label175.TabIndex = 77
        Me.Label175.Text = "Pivo:"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label176.Location = New System.Drawing.Point(43, 91)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(41, 13)
        Me.Label176.TabIndex = 78
        Me.Label176.Text = "Žgano:"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(356, 183)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(24, 13)
        Me.Label154.TabIndex = 75
        Me.Label154.Text = "0 %"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(286, 183)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(64, 13)
        Me.Label153.TabIndex = 74
        Me.Label153.Text = "Odstopanje:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(356, 165)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(22, 13)
        Me.Label151.TabIndex = 73
        Me.Label151.Text = "0 L"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(286, 147)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(58, 13)
        Me.Label147.TabIndex = 72
        Me.Label147.Text = "Povprečje:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(286, 165)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(19, 13)
        Me.Label148.TabIndex = 71
        Me.Label148.Text = "Ti:"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(356, 147)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(22, 13)
        Me.Label149.TabIndex = 70
        Me.Label149.Text = "0 L"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(286, 127)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(66, 13)
        Me.Label150.TabIndex = 69
        Me.Label150.Text = "Čisti alkohol:"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(286, 55)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 13)
        Me.Label143.TabIndex = 68
        Me.Label143.Text = "0 L"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(286, 73)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(22, 13)
        Me.Label144.TabIndex = 67
        Me.Label144.Text = "0 L"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(286, 91)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(22, 13)
        Me.Label145.TabIndex = 66
        Me.Label145.Text = "0 L"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(286, 35)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(66, 13)
        Me.Label146.TabIndex = 65
        Me.Label146.Text = "Čisti alkohol:"
        '
        'Chart3
        '
        Me.Chart3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart3.InsideColor = System.Drawing.Color.White
        Me.Chart3.Location = New System.Drawing.Point(415, 228)
        Me.Chart3.Name = "Chart3"
        Me.Chart3.NSeries = 0
        Me.Chart3.NValues = 0
        Me.Chart3.PointLabels = True
        Me.Chart3.Size = New System.Drawing.Size(180, 341)
        Me.Chart3.TabIndex = 64
        '
        'Chart2
        '
        Me.Chart2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart2.InsideColor = System.Drawing.Color.White
        Me.Chart2.Location = New System.Drawing.Point(220, 228)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.NSeries = 0
        Me.Chart2.NValues = 0
        Me.Chart2.PointLabels = True
        Me.Chart2.Size = New System.Drawing.Size(180, 341)
        Me.Chart2.TabIndex = 63
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(92, 183)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "0 %"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(92, 165)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 13)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "0 %"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(92, 147)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 60
        Me.Label34.Text = "0 %"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(22, 127)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(92, 13)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Tvoje odstopanje:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(92, 91)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "2,2 L"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(92, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 13)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "70,0 L"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(92, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 13)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "41,5 L"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(22, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(195, 13)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Povprečen Slovenec je v letu 2005 spil:"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart1.InsideColor = System.Drawing.Color.White
        Me.Chart1.Location = New System.Drawing.Point(25, 228)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.NSeries = 0
        Me.Chart1.NValues = 0
        Me.Chart1.PointLabels = True
        Me.Chart1.Size = New System.Drawing.Size(180, 341)
        Me.Chart1.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.ImageIndex = 3
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(862, 617)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dnevi v letu"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.Label65)
        Me.GroupBox6.Controls.Add(Me.Chart6)
        Me.GroupBox6.Controls.Add(Me.Label67)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 314)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(364, 283)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Izkoristek vikendov v letu (zabave ob petkovih ali sobotnih večerih)"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(97, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(13, 13)
        Me.Label63.TabIndex = 53
        Me.Label63.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(97, 48)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 13)
        Me.Label62.TabIndex = 54
        Me.Label62.Text = "0"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(13, 48)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(78, 13)
        Me.Label64.TabIndex = 52
        Me.Label64.Text = "Vinjeni vikendi:"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(13, 32)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(76, 13)
        Me.Label65.TabIndex = 51
        Me.Label65.Text = "Trezni vikendi:"
        '
        'Chart6
        '
        Me.Chart6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart6.BottomGap = 4
        Me.Chart6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart6.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Pie
        Me.Chart6.InsideColor = System.Drawing.Color.White
        Me.Chart6.LeftGap = 5
        Me.Chart6.Location = New System.Drawing.Point(16, 64)
        Me.Chart6.Name = "Chart6"
        Me.Chart6.NSeries = 1
        Me.Chart6.RightGap = 50
        Me.Chart6.Size = New System.Drawing.Size(332, 203)
        Me.Chart6.TabIndex = 50
        Me.Chart6.TopGap = -4
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(154, 32)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(194, 13)
        Me.Label67.TabIndex = 56
        Me.Label67.Text = "Vikendi v letu: 52"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label156)
        Me.GroupBox5.Controls.Add(Me.Label157)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.Label159)
        Me.GroupBox5.Controls.Add(Me.Label160)
        Me.GroupBox5.Controls.Add(Me.Label161)
        Me.GroupBox5.Controls.Add(Me.Label162)
        Me.GroupBox5.Controls.Add(Me.Label163)
        Me.GroupBox5.Controls.Add(Me.Label164)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.Label60)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Chart5)
        Me.GroupBox5.Location = New System.Drawing.Point(397, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(448, 581)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Izkoristek dnevov v tednih"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(328, 487)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(30, 13)
        Me.Label156.TabIndex = 82
        Me.Label156.Text = "0 dni"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(328, 471)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(30, 13)
        Me.Label157.TabIndex = 81
        Me.Label157.Text = "0 dni"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(328, 454)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(64, 13)
        Me.Label158.TabIndex = 80
        Me.Label158.Text = "vsakih 0 dni"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(223, 487)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(99, 13)
        Me.Label159.TabIndex = 79
        Me.Label159.Text = "Maksimalni razmak:"
        '
        'Label160
        '
        Me.Label160.Image = My.Resources.Resources.calendar
        Me.Label160.Location = New System.Drawing.Point(202, 486)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(15, 16)
        Me.Label160.TabIndex = 78
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(223, 471)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(90, 13)
        Me.Label161.TabIndex = 77
        Me.Label161.Text = "Minimalni razmak:"
        '
        'Label162
        '
        Me.Label162.Image = My.Resources.Resources.calendar
        Me.Label162.Location = New System.Drawing.Point(202, 470)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(15, 16)
        Me.Label162.TabIndex = 76
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(223, 455)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(91, 13)
        Me.Label163.TabIndex = 75
        Me.Label163.Text = "V povprečju piješ:"
        '
        'Label164
        '
        Me.Label164.Image = My.Resources.Resources.calendar
        Me.Label164.Location = New System.Drawing.Point(202, 454)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(15, 16)
        Me.Label164.TabIndex = 74
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(103, 550)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 13)
        Me.Label61.TabIndex = 73
        Me.Label61.Text = "0x  [0 %]"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(103, 534)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 13)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "0x  [0 %]"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(103, 518)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 13)
        Me.Label59.TabIndex = 71
        Me.Label59.Text = "0x  [0 %]"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(103, 502)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(47, 13)
        Me.Label58.TabIndex = 70
        Me.Label58.Text = "0x  [0 %]"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(103, 486)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 13)
        Me.Label57.TabIndex = 69
        Me.Label57.Text = "0x  [0 %]"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(103, 470)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(47, 13)
        Me.Label56.TabIndex = 68
        Me.Label56.Text = "0x  [0 %]"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(103, 454)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(47, 13)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "0x  [0 %]"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(34, 550)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(46, 13)
        Me.Label53.TabIndex = 66
        Me.Label53.Text = "Nedelja:"
        '
        'Label54
        '
        Me.Label54.Image = My.Resources.Resources.calendar_view_day
        Me.Label54.Location = New System.Drawing.Point(13, 549)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 16)
        Me.Label54.TabIndex = 65
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(34, 534)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 13)
        Me.Label51.TabIndex = 64
        Me.Label51.Text = "Sobota:"
        '
        'Label52
        '
        Me.Label52.Image = My.Resources.Resources.calendar_view_day
        Me.Label52.Location = New System.Drawing.Point(13, 533)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 16)
        Me.Label52.TabIndex = 63
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(34, 518)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(38, 13)
        Me.Label49.TabIndex = 62
        Me.Label49.Text = "Petek:"
        '
        'Label50
        '
        Me.Label50.Image = My.Resources.Resources.calendar_view_day
        Me.Label50.Location = New System.Drawing.Point(13, 517)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(15, 16)
        Me.Label50.TabIndex = 61
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(34, 502)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 13)
        Me.Label47.TabIndex = 60
        Me.Label47.Text = "Četrtek:"
        '
        'Label48
        '
        Me.Label48.Image = My.Resources.Resources.calendar_view_day
        Me.Label48.Location = New System.Drawing.Point(13, 501)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(15, 16)
        Me.Label48.TabIndex = 59
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(34, 486)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(38, 13)
        Me.Label45.TabIndex = 58
        Me.Label45.Text = "Sreda:"
        '
        'Label46
        '
        Me.Label46.Image = My.Resources.Resources.calendar_view_day
        Me.Label46.Location = New System.Drawing.Point(13, 485)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(15, 16)
        Me.Label46.TabIndex = 57
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(34, 470)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 13)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "Torek:"
        '
        'Label44
        '
        Me.Label44.Image = My.Resources.Resources.calendar_view_day
        Me.Label44.Location = New System.Drawing.Point(13, 469)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(15, 16)
        Me.Label44.TabIndex = 55
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(34, 454)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(63, 13)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Ponedeljek:"
        '
        'Label40
        '
        Me.Label40.Image = My.Resources.Resources.calendar_view_day
        Me.Label40.Location = New System.Drawing.Point(13, 453)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(15, 16)
        Me.Label40.TabIndex = 52
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(13, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 13)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "Dnevi v tednu:"
        '
        'Chart5
        '
        Me.Chart5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart5.InsideColor = System.Drawing.Color.White
        Me.Chart5.Location = New System.Drawing.Point(16, 48)
        Me.Chart5.Name = "Chart5"
        Me.Chart5.Size = New System.Drawing.Size(417, 384)
        Me.Chart5.TabIndex = 50
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Chart4)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(364, 283)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Izkoristek dnevov v letu"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(89, 32)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 13)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "0 dni"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(89, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 13)
        Me.Label39.TabIndex = 54
        Me.Label39.Text = "0 dni"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(13, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 13)
        Me.Label37.TabIndex = 52
        Me.Label37.Text = "Vinjeni dnevi:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(13, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(68, 13)
        Me.Label36.TabIndex = 51
        Me.Label36.Text = "Trezni dnevi:"
        '
        'Chart4
        '
        Me.Chart4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart4.BottomGap = 4
        Me.Chart4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart4.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Pie
        Me.Chart4.InsideColor = System.Drawing.Color.White
        Me.Chart4.LeftGap = 5
        Me.Chart4.Location = New System.Drawing.Point(16, 64)
        Me.Chart4.Name = "Chart4"
        Me.Chart4.NSeries = 1
        Me.Chart4.RightGap = 50
        Me.Chart4.Size = New System.Drawing.Size(332, 203)
        Me.Chart4.TabIndex = 50
        Me.Chart4.TopGap = -4
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(159, 32)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(189, 13)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "Dnevi v letu: 365"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.ImageIndex = 1
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(862, 617)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Stopnje"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label195)
        Me.GroupBox8.Controls.Add(Me.Label196)
        Me.GroupBox8.Controls.Add(Me.Label193)
        Me.GroupBox8.Controls.Add(Me.Label194)
        Me.GroupBox8.Controls.Add(Me.Label191)
        Me.GroupBox8.Controls.Add(Me.Label192)
        Me.GroupBox8.Controls.Add(Me.Label189)
        Me.GroupBox8.Controls.Add(Me.Label190)
        Me.GroupBox8.Controls.Add(Me.Label188)
        Me.GroupBox8.Controls.Add(Me.Label187)
        Me.GroupBox8.Controls.Add(Me.Label111)
        Me.GroupBox8.Controls.Add(Me.Label112)
        Me.GroupBox8.Controls.Add(Me.Label113)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Controls.Add(Me.Label110)
        Me.GroupBox8.Controls.Add(Me.Label114)
        Me.GroupBox8.Controls.Add(Me.Label116)
        Me.GroupBox8.Controls.Add(Me.Label127)
        Me.GroupBox8.Controls.Add(Me.Label118)
        Me.GroupBox8.Controls.Add(Me.Label123)
        Me.GroupBox8.Controls.Add(Me.Label125)
        Me.GroupBox8.Controls.Add(Me.Label126)
        Me.GroupBox8.Controls.Add(Me.Label119)
        Me.GroupBox8.Controls.Add(Me.Label120)
        Me.GroupBox8.Controls.Add(Me.Label121)
        Me.GroupBox8.Controls.Add(Me.Label122)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label109)
        Me.GroupBox8.Controls.Add(Me.Label108)
        Me.GroupBox8.Controls.Add(Me.Label82)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.Label99)
        Me.GroupBox8.Controls.Add(Me.Label100)
        Me.GroupBox8.Controls.Add(Me.Label101)
        Me.GroupBox8.Controls.Add(Me.Label102)
        Me.GroupBox8.Controls.Add(Me.Label103)
        Me.GroupBox8.Controls.Add(Me.Label104)
        Me.GroupBox8.Controls.Add(Me.Label105)
        Me.GroupBox8.Controls.Add(Me.Label106)
        Me.GroupBox8.Controls.Add(Me.Label107)
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Location = New System.Drawing.Point(481, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(365, 581)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Stopnje v povezavi s količino popitega"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(142, 505)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(151, 13)
        Me.Label195.TabIndex = 158
        Me.Label195.Text = "0,0 dL  [0,0 standardna pijača]"
        '
        'Label196
        '
        Me.Label196.Image = My.Resources.Resources.drink_empty
        Me.Label196.Location = New System.Drawing.Point(120, 502)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(16, 16)
        Me.Label196.TabIndex = 157
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(142, 412)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(151, 13)
        Me.Label193.TabIndex = 156
        Me.Label193.Text = "0,0 dL  [0,0 standardna pijača]"
        '
        'Label194
        '
        Me.Label194.Image = My.Resources.Resources.drink_empty
        Me.Label194.Location = New System.Drawing.Point(120, 409)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(16, 16)
        Me.Label194.TabIndex = 155
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(142, 317)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(151, 13)
        Me.Label191.TabIndex = 154
        Me.Label191.Text = "0,0 dL  [0,0 standardna pijača]"
        '
        'Label192
        '
        Me.Label192.Image = My.Resources.Resources.drink_empty
        Me.Label192.Location = New System.Drawing.Point(120, 314)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(16, 16)
        Me.Label192.TabIndex = 153
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(142, 222)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(151, 13)
        Me.Label189.TabIndex = 152
        Me.Label189.Text = "0,0 dL  [0,0 standardna pijača]"
        '
        'Label190
        '
        Me.Label190.Image = My.Resources.Resources.drink_empty
        Me.Label190.Location = New System.Drawing.Point(120, 219)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(16, 16)
        Me.Label190.TabIndex = 151
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(142, 128)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(151, 13)
        Me.Label188.TabIndex = 150
        Me.Label188.Text = "0,0 dL  [0,0 standardna pijača]"
        '
        'Label187
        '
        Me.Label187.Image = My.Resources.Resources.drink_empty
        Me.Label187.Location = New System.Drawing.Point(120, 125)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(16, 16)
        Me.Label187.TabIndex = 149
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(118, 488)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(68, 13)
        Me.Label111.TabIndex = 148
        Me.Label111.Text = "Shrak-vodka"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(118, 472)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 13)
        Me.Label112.TabIndex = 147
        Me.Label112.Text = "Pivo"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(118, 456)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(45, 13)
        Me.Label113.TabIndex = 146
        Me.Label113.Text = "Bambus"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(118, 440)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(161, 13)
        Me.Label115.TabIndex = 145
        Me.Label115.Text = "Vino: 0,0 ; Pivo: 0,0 ; Žgano: 0,0"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(118, 395)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(68, 13)
        Me.Label110.TabIndex = 144
        Me.Label110.Text = "Shrak-vodka"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(118, 379)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(28, 13)
        Me.Label114.TabIndex = 143
        Me.Label114.Text = "Pivo"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(118, 363)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(45, 13)
        Me.Label116.TabIndex = 142
        Me.Label116.Text = "Bambus"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(118, 347)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(161, 13)
        Me.Label127.TabIndex = 141
        Me.Label127.Text = "Vino: 0,0 ; Pivo: 0,0 ; Žgano: 0,0"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(118, 300)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(68, 13)
        Me.Label118.TabIndex = 140
        Me.Label118.Text = "Shrak-vodka"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(118, 284)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(28, 13)
        Me.Label123.TabIndex = 139
        Me.Label123.Text = "Pivo"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(118, 268)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(45, 13)
        Me.Label125.TabIndex = 138
        Me.Label125.Text = "Bambus"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(118, 252)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(161, 13)
        Me.Label126.TabIndex = 137
        Me.Label126.Text = "Vino: 0,0 ; Pivo: 0,0 ; Žgano: 0,0"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(118, 205)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(68, 13)
        Me.Label119.TabIndex = 136
        Me.Label119.Text = "Shrak-vodka"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(118, 189)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 13)
        Me.Label120.TabIndex = 135
        Me.Label120.Text = "Pivo"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(118, 173)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(45, 13)
        Me.Label121.TabIndex = 134
        Me.Label121.Text = "Bambus"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(118, 157)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(161, 13)
        Me.Label122.TabIndex = 133
        Me.Label122.Text = "Vino: 0,0 ; Pivo: 0,0 ; Žgano: 0,0"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(118, 111)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(68, 13)
        Me.Label124.TabIndex = 123
        Me.Label124.Text = "Shrak-vodka"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(118, 95)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(28, 13)
        Me.Label109.TabIndex = 122
        Me.Label109.Text = "Pivo"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(118, 79)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(45, 13)
        Me.Label108.TabIndex = 107
        Me.Label108.Text = "Bambus"
        '
        'Label82
        '
        Me.Label82.Image = My.Resources.Resources.award_star_gold_3
        Me.Label82.Location = New System.Drawing.Point(97, 63)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(15, 16)
        Me.Label82.TabIndex = 106
        '
        'Label83
        '
        Me.Label83.Image = My.Resources.Resources.award_star_gold_3
        Me.Label83.Location = New System.Drawing.Point(76, 157)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(15, 16)
        Me.Label83.TabIndex = 105
        '
        'Label84
        '
        Me.Label84.Image = My.Resources.Resources.award_star_gold_3
        Me.Label84.Location = New System.Drawing.Point(97, 157)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(15, 16)
        Me.Label84.TabIndex = 104
        '
        'Label85
        '
        Me.Label85.Image = My.Resources.Resources.award_star_gold_3
        Me.Label85.Location = New System.Drawing.Point(55, 252)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(15, 16)
        Me.Label85.TabIndex = 103
        '
        'Label86
        '
        Me.Label86.Image = My.Resources.Resources.award_star_gold_3
        Me.Label86.Location = New System.Drawing.Point(76, 252)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(15, 16)
        Me.Label86.TabIndex = 102
        '
        'Label87
        '
        Me.Label87.Image = My.Resources.Resources.award_star_gold_3
        Me.Label87.Location = New System.Drawing.Point(97, 252)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(15, 16)
        Me.Label87.TabIndex = 101
        '
        'Label88
        '
        Me.Label88.Image = My.Resources.Resources.award_star_gold_3
        Me.Label88.Location = New System.Drawing.Point(34, 347)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(15, 16)
        Me.Label88.TabIndex = 100
        '
        'Label99
        '
        Me.Label99.Image = My.Resources.Resources.award_star_gold_3
        Me.Label99.Location = New System.Drawing.Point(55, 347)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(15, 16)
        Me.Label99.TabIndex = 99
        '
        'Label100
        '
        Me.Label100.Image = My.Resources.Resources.award_star_gold_3
        Me.Label100.Location = New System.Drawing.Point(76, 347)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(15, 16)
        Me.Label100.TabIndex = 98
        '
        'Label101
        '
        Me.Label101.Image = My.Resources.Resources.award_star_gold_3
        Me.Label101.Location = New System.Drawing.Point(97, 347)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(15, 16)
        Me.Label101.TabIndex = 97
        '
        'Label102
        '
        Me.Label102.Image = My.Resources.Resources.award_star_gold_3
        Me.Label102.Location = New System.Drawing.Point(13, 440)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(15, 16)
        Me.Label102.TabIndex = 96
        '
        'Label103
        '
        Me.Label103.Image = My.Resources.Resources.award_star_gold_3
        Me.Label103.Location = New System.Drawing.Point(34, 440)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(15, 16)
        Me.Label103.TabIndex = 95
        '
        'Label104
        '
        Me.Label104.Image = My.Resources.Resources.award_star_gold_3
        Me.Label104.Location = New System.Drawing.Point(55, 440)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(15, 16)
        Me.Label104.TabIndex = 94
        '
        'Label105
        '
        Me.Label105.Image = My.Resources.Resources.award_star_gold_3
        Me.Label105.Location = New System.Drawing.Point(76, 440)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(15, 16)
        Me.Label105.TabIndex = 93
        '
        'Label106
        '
        Me.Label106.Image = My.Resources.Resources.award_star_gold_3
        Me.Label106.Location = New System.Drawing.Point(97, 440)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(15, 16)
        Me.Label106.TabIndex = 92
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(118, 63)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(161, 13)
        Me.Label107.TabIndex = 91
        Me.Label107.Text = "Vino: 0,0 ; Pivo: 0,0 ; Žgano: 0,0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(13, 32)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(225, 13)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "Koliko si v povprečju spil na določeno stopnjo:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.Label90)
        Me.GroupBox7.Controls.Add(Me.Label91)
        Me.GroupBox7.Controls.Add(Me.Label92)
        Me.GroupBox7.Controls.Add(Me.Label93)
        Me.GroupBox7.Controls.Add(Me.Label94)
        Me.GroupBox7.Controls.Add(Me.Label95)
        Me.GroupBox7.Controls.Add(Me.Label96)
        Me.GroupBox7.Controls.Add(Me.Label97)
        Me.GroupBox7.Controls.Add(Me.Label98)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.Label89)
        Me.GroupBox7.Controls.Add(Me.Chart7)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(448, 581)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Stopnje vinjenosti"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(118, 499)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(47, 13)
        Me.Label72.TabIndex = 69
        Me.Label72.Text = "0x  [0 %]"
        '
        'Label68
        '
        Me.Label68.Image = My.Resources.Resources.award_star_gold_3
        Me.Label68.Location = New System.Drawing.Point(97, 449)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(15, 16)
        Me.Label68.TabIndex = 86
        '
        'Label69
        '
        Me.Label69.Image = My.Resources.Resources.award_star_gold_3
        Me.Label69.Location = New System.Drawing.Point(76, 474)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(15, 16)
        Me.Label69.TabIndex = 85
        '
        'Label75
        '
        Me.Label75.Image = My.Resources.Resources.award_star_gold_3
        Me.Label75.Location = New System.Drawing.Point(97, 474)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(15, 16)
        Me.Label75.TabIndex = 84
        '
        'Label76
        '
        Me.Label76.Image = My.Resources.Resources.award_star_gold_3
        Me.Label76.Location = New System.Drawing.Point(55, 499)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(15, 16)
        Me.Label76.TabIndex = 83
        '
        'Label77
        '
        Me.Label77.Image = My.Resources.Resources.award_star_gold_3
        Me.Label77.Location = New System.Drawing.Point(76, 499)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(15, 16)
        Me.Label77.TabIndex = 82
        '
        'Label78
        '
        Me.Label78.Image = My.Resources.Resources.award_star_gold_3
        Me.Label78.Location = New System.Drawing.Point(97, 499)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(15, 16)
        Me.Label78.TabIndex = 81
        '
        'Label90
        '
        Me.Label90.Image = My.Resources.Resources.award_star_gold_3
        Me.Label90.Location = New System.Drawing.Point(34, 525)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(15, 16)
        Me.Label90.TabIndex = 80
        '
        'Label91
        '
        Me.Label91.Image = My.Resources.Resources.award_star_gold_3
        Me.Label91.Location = New System.Drawing.Point(55, 525)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(15, 16)
        Me.Label91.TabIndex = 79
        '
        'Label92
        '
        Me.Label92.Image = My.Resources.Resources.award_star_gold_3
        Me.Label92.Location = New System.Drawing.Point(76, 525)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(15, 16)
        Me.Label92.TabIndex = 78
        '
        'Label93
        '
        Me.Label93.Image = My.Resources.Resources.award_star_gold_3
        Me.Label93.Location = New System.Drawing.Point(97, 525)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(15, 16)
        Me.Label93.TabIndex = 77
        '
        'Label94
        '
        Me.Label94.Image = My.Resources.Resources.award_star_gold_3
        Me.Label94.Location = New System.Drawing.Point(13, 550)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(15, 16)
        Me.Label94.TabIndex = 76
        '
        'Label95
        '
        Me.Label95.Image = My.Resources.Resources.award_star_gold_3
        Me.Label95.Location = New System.Drawing.Point(34, 550)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(15, 16)
        Me.Label95.TabIndex = 75
        '
        'Label96
        '
        Me.Label96.Image = My.Resources.Resources.award_star_gold_3
        Me.Label96.Location = New System.Drawing.Point(55, 550)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(15, 16)
        Me.Label96.TabIndex = 74
        '
        'Label97
        '
        Me.Label97.Image = My.Resources.Resources.award_star_gold_3
        Me.Label97.Location = New System.Drawing.Point(76, 550)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(15, 16)
        Me.Label97.TabIndex = 73
        '
        'Label98
        '
        Me.Label98.Image = My.Resources.Resources.award_star_gold_3
        Me.Label98.Location = New System.Drawing.Point(97, 550)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 16)
        Me.Label98.TabIndex = 72
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(118, 449)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(47, 13)
        Me.Label70.TabIndex = 71
        Me.Label70.Text = "0x  [0 %]"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(118, 474)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 13)
        Me.Label71.TabIndex = 70
        Me.Label71.Text = "0x  [0 %]"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(118, 525)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(47, 13)
        Me.Label73.TabIndex = 68
        Me.Label73.Text = "0x  [0 %]"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(118, 550)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(47, 13)
        Me.Label74.TabIndex = 67
        Me.Label74.Text = "0x  [0 %]"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(13, 32)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(94, 13)
        Me.Label89.TabIndex = 51
        Me.Label89.Text = "Pogostost stopenj:"
        '
        'Chart7
        '
        Me.Chart7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart7.InsideColor = System.Drawing.Color.White
        Me.Chart7.Location = New System.Drawing.Point(16, 48)
        Me.Chart7.Name = "Chart7"
        Me.Chart7.NSeries = 0
        Me.Chart7.NValues = 0
        Me.Chart7.PointLabels = True
        Me.Chart7.Size = New System.Drawing.Size(417, 384)
        Me.Chart7.TabIndex = 50
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(231, 499)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(202, 13)
        Me.Label79.TabIndex = 87
        Me.Label79.Text = "Povprečna letna stopnja:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.ImageIndex = 2
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(862, 617)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Letni časi"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Chart9)
        Me.GroupBox10.Controls.Add(Me.Chart10)
        Me.GroupBox10.Controls.Add(Me.Label152)
        Me.GroupBox10.Controls.Add(Me.Chart11)
        Me.GroupBox10.Location = New System.Drawing.Point(16, 263)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(828, 338)
        Me.GroupBox10.TabIndex = 51
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Povprečna količina popitega glede na letni čas"
        '
        'Chart9
        '
        Me.Chart9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart9.InsideColor = System.Drawing.Color.White
        Me.Chart9.Location = New System.Drawing.Point(19, 63)
        Me.Chart9.Name = "Chart9"
        Me.Chart9.NSeries = 0
        Me.Chart9.NValues = 0
        Me.Chart9.PointLabels = True
        Me.Chart9.Size = New System.Drawing.Size(250, 259)
        Me.Chart9.TabIndex = 66
        '
        'Chart10
        '
        Me.Chart10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart10.InsideColor = System.Drawing.Color.White
        Me.Chart10.Location = New System.Drawing.Point(288, 63)
        Me.Chart10.Name = "Chart10"
        Me.Chart10.NSeries = 0
        Me.Chart10.NValues = 0
        Me.Chart10.PointLabels = True
        Me.Chart10.Size = New System.Drawing.Size(250, 259)
        Me.Chart10.TabIndex = 65
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(16, 33)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(261, 13)
        Me.Label152.TabIndex = 49
        Me.Label152.Text = "Na povprečni zabavi v določenem letnem času spiješ:"
        '
        'Chart11
        '
        Me.Chart11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart11.InsideColor = System.Drawing.Color.White
        Me.Chart11.Location = New System.Drawing.Point(557, 63)
        Me.Chart11.Name = "Chart11"
        Me.Chart11.NSeries = 0
        Me.Chart11.NValues = 0
        Me.Chart11.PointLabels = True
        Me.Chart11.Size = New System.Drawing.Size(250, 259)
        Me.Chart11.TabIndex = 3
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label138)
        Me.GroupBox9.Controls.Add(Me.Label137)
        Me.GroupBox9.Controls.Add(Me.Label136)
        Me.GroupBox9.Controls.Add(Me.Label134)
        Me.GroupBox9.Controls.Add(Me.Label135)
        Me.GroupBox9.Controls.Add(Me.Label132)
        Me.GroupBox9.Controls.Add(Me.Label133)
        Me.GroupBox9.Controls.Add(Me.Label128)
        Me.GroupBox9.Controls.Add(Me.Label130)
        Me.GroupBox9.Controls.Add(Me.Label117)
        Me.GroupBox9.Controls.Add(Me.Label129)
        Me.GroupBox9.Controls.Add(Me.Label131)
        Me.GroupBox9.Controls.Add(Me.Chart8)
        Me.GroupBox9.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(828, 228)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Zabave glede na letni čas"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(89, 88)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(18, 13)
        Me.Label138.TabIndex = 64
        Me.Label138.Text = "0x"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(89, 69)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(18, 13)
        Me.Label137.TabIndex = 63
        Me.Label137.Text = "0x"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(89, 50)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(18, 13)
        Me.Label136.TabIndex = 62
        Me.Label136.Text = "0x"
        '
        'Label134
        '
        Me.Label134.Image = My.Resources.Resources.picture
        Me.Label134.Location = New System.Drawing.Point(16, 88)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 16)
        Me.Label134.TabIndex = 61
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(38, 88)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(33, 13)
        Me.Label135.TabIndex = 60
        Me.Label135.Text = "Zima:"
        '
        'Label132
        '
        Me.Label132.Image = My.Resources.Resources.picture
        Me.Label132.Location = New System.Drawing.Point(16, 69)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 16)
        Me.Label132.TabIndex = 59
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(38, 69)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(38, 13)
        Me.Label133.TabIndex = 58
        Me.Label133.Text = "Jesen:"
        '
        'Label128
        '
        Me.Label128.Image = My.Resources.Resources.picture
        Me.Label128.Location = New System.Drawing.Point(16, 50)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 16)
        Me.Label128.TabIndex = 57
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(38, 50)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(42, 13)
        Me.Label130.TabIndex = 56
        Me.Label130.Text = "Poletje:"
        '
        'Label117
        '
        Me.Label117.Image = My.Resources.Resources.picture
        Me.Label117.Location = New System.Drawing.Point(16, 31)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(16, 16)
        Me.Label117.TabIndex = 55
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(89, 31)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(18, 13)
        Me.Label129.TabIndex = 53
        Me.Label129.Text = "0x"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(38, 31)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(45, 13)
        Me.Label131.TabIndex = 51
        Me.Label131.Text = "Pomlad:"
        '
        'Chart8
        '
        Me.Chart8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart8.BottomGap = 4
        Me.Chart8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart8.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Pie
        Me.Chart8.InsideColor = System.Drawing.Color.White
        Me.Chart8.LeftGap = 5
        Me.Chart8.Location = New System.Drawing.Point(223, 31)
        Me.Chart8.Name = "Chart8"
        Me.Chart8.NSeries = 0
        Me.Chart8.NValues = 0
        Me.Chart8.RightGap = 50
        Me.Chart8.Size = New System.Drawing.Size(396, 170)
        Me.Chart8.TabIndex = 50
        Me.Chart8.TopGap = -4
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TabControl2)
        Me.TabPage6.ImageIndex = 5
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(862, 617)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Mesci"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.ImageList = Me.ImageList1
        Me.TabControl2.Location = New System.Drawing.Point(16, 16)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(829, 584)
        Me.TabControl2.TabIndex = 47
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Chart12)
        Me.TabPage8.ImageIndex = 8
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(821, 557)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Število zabav na mesec"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Chart12
        '
        Me.Chart12.AxisX.Grid.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Chart12.AxisX.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart12.AxisX.Gridlines = True
        Me.Chart12.AxisX.TextColor = System.Drawing.Color.Black
        Me.Chart12.AxisY.Grid.Color = System.Drawing.Color.Silver
        Me.Chart12.AxisY.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart12.AxisY.Gridlines = True
        Me.Chart12.AxisY.TextColor = System.Drawing.Color.Black
        Me.Chart12.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart12.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Lines
        Me.Chart12.InsideColor = System.Drawing.Color.White
        Me.Chart12.LineWidth = 3
        Me.Chart12.Location = New System.Drawing.Point(6, 6)
        Me.Chart12.Name = "Chart12"
        Me.Chart12.NSeries = 0
        Me.Chart12.NValues = 0
        Me.Chart12.PointLabels = True
        Me.Chart12.Size = New System.Drawing.Size(809, 545)
        Me.Chart12.TabIndex = 50
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Chart15)
        Me.TabPage9.ImageIndex = 7
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(821, 557)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Čisti alkohol"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Chart15
        '
        Me.Chart15.AxisX.Grid.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Chart15.AxisX.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart15.AxisX.Gridlines = True
        Me.Chart15.AxisX.TextColor = System.Drawing.Color.Black
        Me.Chart15.AxisY.Grid.Color = System.Drawing.Color.Silver
        Me.Chart15.AxisY.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart15.AxisY.Gridlines = True
        Me.Chart15.AxisY.TextColor = System.Drawing.Color.Black
        Me.Chart15.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart15.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Lines
        Me.Chart15.InsideColor = System.Drawing.Color.White
        Me.Chart15.LineWidth = 3
        Me.Chart15.Location = New System.Drawing.Point(6, 6)
        Me.Chart15.Name = "Chart15"
        Me.Chart15.NSeries = 0
        Me.Chart15.NValues = 0
        Me.Chart15.PointLabels = True
        Me.Chart15.Size = New System.Drawing.Size(809, 545)
        Me.Chart15.TabIndex = 51
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "calendar_view_day.png")
        Me.ImageList1.Images.SetKeyName(1, "award_star_gold_3.png")
        Me.ImageList1.Images.SetKeyName(2, "picture.png")
        Me.ImageList1.Images.SetKeyName(3, "chart_pie.png")
        Me.ImageList1.Images.SetKeyName(4, "chart_bar.png")
        Me.ImageList1.Images.SetKeyName(5, "chart_curve.png")
        Me.ImageList1.Images.SetKeyName(6, "page_white_world.png")
        Me.ImageList1.Images.SetKeyName(7, "drink_empty.png")
        Me.ImageList1.Images.SetKeyName(8, "calendar.png")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.ImageIndex = 4
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(862, 617)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "Zabave skozi leta"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Chart13)
        Me.GroupBox12.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(826, 581)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Število zabav v določenem letu"
        '
        'Chart13
        '
        Me.Chart13.AxisX.Grid.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Chart13.AxisX.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart13.AxisX.Gridlines = True
        Me.Chart13.AxisX.TextColor = System.Drawing.Color.Black
        Me.Chart13.AxisY.Grid.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Chart13.AxisY.Grid.Style = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Chart13.AxisY.Gridlines = True
        Me.Chart13.AxisY.TextColor = System.Drawing.Color.Black
        Me.Chart13.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Chart13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Chart13.Gallery = SoftwareFX.ChartFX.Lite.Gallery.Lines
        Me.Chart13.InsideColor = System.Drawing.Color.White
        Me.Chart13.LineWidth = 3
        Me.Chart13.Location = New System.Drawing.Point(16, 32)
        Me.Chart13.Name = "Chart13"
        Me.Chart13.NSeries = 0
        Me.Chart13.NValues = 0
        Me.Chart13.PointLabels = True
        Me.Chart13.Size = New System.Drawing.Size(791, 532)
        Me.Chart13.TabIndex = 50
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(29, 663)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(333, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Več statistik: Go Pro in pridobi mnogo več uporabnih statistik in analiz"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label219
        '
        Me.Label219.Image = My.Resources.Resources.monitor
        Me.Label219.Location = New System.Drawing.Point(9, 663)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(16, 16)
        Me.Label219.TabIndex = 46
        '
        'Statistike_Ogled
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 688)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Statistike_Ogled"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistike"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Chart14 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Chart3 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Chart2 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Chart1 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Chart6 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Chart5 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Chart4 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Chart7 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Chart9 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Chart10 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Chart11 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Chart8 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Chart12 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Chart15 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Chart13 As SoftwareFX.ChartFX.Lite.Chart
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label219 As System.Windows.Forms.Label
End Class
