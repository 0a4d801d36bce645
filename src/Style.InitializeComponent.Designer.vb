Partial Class Style
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Style))
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.TabControlStyle = New FlatTabControl.FlatTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FONTSIZE263 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE262 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE261 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE260 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE35 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE34 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE37 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE259 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE258 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE257 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE256 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE33 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE32 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME263 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME262 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME261 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME260 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME35 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME34 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME37 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME259 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME258 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME257 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME256 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME33 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UNDERLINE263 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE262 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE261 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE260 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE35 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE34 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE37 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE259 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE258 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE257 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE256 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE33 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE32 = New System.Windows.Forms.CheckBox()
        Me.ITALIC263 = New System.Windows.Forms.CheckBox()
        Me.ITALIC262 = New System.Windows.Forms.CheckBox()
        Me.ITALIC261 = New System.Windows.Forms.CheckBox()
        Me.ITALIC260 = New System.Windows.Forms.CheckBox()
        Me.ITALIC35 = New System.Windows.Forms.CheckBox()
        Me.ITALIC34 = New System.Windows.Forms.CheckBox()
        Me.ITALIC37 = New System.Windows.Forms.CheckBox()
        Me.ITALIC259 = New System.Windows.Forms.CheckBox()
        Me.ITALIC258 = New System.Windows.Forms.CheckBox()
        Me.ITALIC257 = New System.Windows.Forms.CheckBox()
        Me.ITALIC256 = New System.Windows.Forms.CheckBox()
        Me.ITALIC33 = New System.Windows.Forms.CheckBox()
        Me.ITALIC32 = New System.Windows.Forms.CheckBox()
        Me.BOLD263 = New System.Windows.Forms.CheckBox()
        Me.BOLD262 = New System.Windows.Forms.CheckBox()
        Me.BOLD261 = New System.Windows.Forms.CheckBox()
        Me.BOLD260 = New System.Windows.Forms.CheckBox()
        Me.BOLD35 = New System.Windows.Forms.CheckBox()
        Me.BOLD34 = New System.Windows.Forms.CheckBox()
        Me.BOLD37 = New System.Windows.Forms.CheckBox()
        Me.BOLD259 = New System.Windows.Forms.CheckBox()
        Me.BOLD258 = New System.Windows.Forms.CheckBox()
        Me.BOLD257 = New System.Windows.Forms.CheckBox()
        Me.BOLD256 = New System.Windows.Forms.CheckBox()
        Me.BOLD33 = New System.Windows.Forms.CheckBox()
        Me.BOLD32 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FONTNAME32 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Fore263 = New System.Windows.Forms.Label()
        Me.Back263 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Fore262 = New System.Windows.Forms.Label()
        Me.Back262 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Fore261 = New System.Windows.Forms.Label()
        Me.Back261 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Fore260 = New System.Windows.Forms.Label()
        Me.Back260 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Fore35 = New System.Windows.Forms.Label()
        Me.Back35 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Fore34 = New System.Windows.Forms.Label()
        Me.Back34 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Fore37 = New System.Windows.Forms.Label()
        Me.Back37 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Fore259 = New System.Windows.Forms.Label()
        Me.Back259 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Fore258 = New System.Windows.Forms.Label()
        Me.Back258 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Fore257 = New System.Windows.Forms.Label()
        Me.Back257 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Fore256 = New System.Windows.Forms.Label()
        Me.Back256 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Fore33 = New System.Windows.Forms.Label()
        Me.Back33 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Fore32 = New System.Windows.Forms.Label()
        Me.Back32 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FONTSIZE264 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE11 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE10 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME264 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME11 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME10 = New System.Windows.Forms.ComboBox()
        Me.UNDERLINE264 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE11 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE10 = New System.Windows.Forms.CheckBox()
        Me.ITALIC264 = New System.Windows.Forms.CheckBox()
        Me.ITALIC11 = New System.Windows.Forms.CheckBox()
        Me.ITALIC10 = New System.Windows.Forms.CheckBox()
        Me.BOLD264 = New System.Windows.Forms.CheckBox()
        Me.BOLD11 = New System.Windows.Forms.CheckBox()
        Me.BOLD10 = New System.Windows.Forms.CheckBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Fore264 = New System.Windows.Forms.Label()
        Me.Back264 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Fore11 = New System.Windows.Forms.Label()
        Me.Back11 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Fore10 = New System.Windows.Forms.Label()
        Me.Back10 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.FONTSIZE9 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE8 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE7 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE6 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE5 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE4 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE3 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE2 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE1 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE0 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME9 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME8 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME7 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME6 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME5 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME4 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME3 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME2 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME1 = New System.Windows.Forms.ComboBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.UNDERLINE9 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE8 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE7 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE6 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE5 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE4 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE3 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE2 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE1 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE0 = New System.Windows.Forms.CheckBox()
        Me.ITALIC9 = New System.Windows.Forms.CheckBox()
        Me.ITALIC8 = New System.Windows.Forms.CheckBox()
        Me.ITALIC7 = New System.Windows.Forms.CheckBox()
        Me.ITALIC6 = New System.Windows.Forms.CheckBox()
        Me.ITALIC5 = New System.Windows.Forms.CheckBox()
        Me.ITALIC4 = New System.Windows.Forms.CheckBox()
        Me.ITALIC3 = New System.Windows.Forms.CheckBox()
        Me.ITALIC2 = New System.Windows.Forms.CheckBox()
        Me.ITALIC1 = New System.Windows.Forms.CheckBox()
        Me.ITALIC0 = New System.Windows.Forms.CheckBox()
        Me.BOLD9 = New System.Windows.Forms.CheckBox()
        Me.BOLD8 = New System.Windows.Forms.CheckBox()
        Me.BOLD7 = New System.Windows.Forms.CheckBox()
        Me.BOLD6 = New System.Windows.Forms.CheckBox()
        Me.BOLD5 = New System.Windows.Forms.CheckBox()
        Me.BOLD4 = New System.Windows.Forms.CheckBox()
        Me.BOLD3 = New System.Windows.Forms.CheckBox()
        Me.BOLD2 = New System.Windows.Forms.CheckBox()
        Me.BOLD1 = New System.Windows.Forms.CheckBox()
        Me.BOLD0 = New System.Windows.Forms.CheckBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.FONTNAME0 = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Fore9 = New System.Windows.Forms.Label()
        Me.Back9 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Fore8 = New System.Windows.Forms.Label()
        Me.Back8 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Fore7 = New System.Windows.Forms.Label()
        Me.Back7 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Fore6 = New System.Windows.Forms.Label()
        Me.Back6 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Fore5 = New System.Windows.Forms.Label()
        Me.Back5 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Fore4 = New System.Windows.Forms.Label()
        Me.Back4 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Fore3 = New System.Windows.Forms.Label()
        Me.Back3 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Fore2 = New System.Windows.Forms.Label()
        Me.Back2 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Fore1 = New System.Windows.Forms.Label()
        Me.Back1 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Fore0 = New System.Windows.Forms.Label()
        Me.Back0 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.FONTSIZE265 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME265 = New System.Windows.Forms.ComboBox()
        Me.UNDERLINE265 = New System.Windows.Forms.CheckBox()
        Me.ITALIC265 = New System.Windows.Forms.CheckBox()
        Me.BOLD265 = New System.Windows.Forms.CheckBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Fore265 = New System.Windows.Forms.Label()
        Me.Back265 = New System.Windows.Forms.Label()
        Me.FONTSIZE127 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME127 = New System.Windows.Forms.ComboBox()
        Me.UNDERLINE127 = New System.Windows.Forms.CheckBox()
        Me.ITALIC127 = New System.Windows.Forms.CheckBox()
        Me.BOLD127 = New System.Windows.Forms.CheckBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Fore127 = New System.Windows.Forms.Label()
        Me.Back127 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FONTSIZE126 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE125 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE124 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE123 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE122 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE121 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE120 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE119 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE118 = New System.Windows.Forms.ComboBox()
        Me.FONTSIZE18 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME126 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME125 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME124 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME123 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME122 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME121 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME120 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME119 = New System.Windows.Forms.ComboBox()
        Me.FONTNAME118 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.UNDERLINE126 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE125 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE124 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE123 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE122 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE121 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE120 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE119 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE118 = New System.Windows.Forms.CheckBox()
        Me.UNDERLINE18 = New System.Windows.Forms.CheckBox()
        Me.ITALIC126 = New System.Windows.Forms.CheckBox()
        Me.ITALIC125 = New System.Windows.Forms.CheckBox()
        Me.ITALIC124 = New System.Windows.Forms.CheckBox()
        Me.ITALIC123 = New System.Windows.Forms.CheckBox()
        Me.ITALIC122 = New System.Windows.Forms.CheckBox()
        Me.ITALIC121 = New System.Windows.Forms.CheckBox()
        Me.ITALIC120 = New System.Windows.Forms.CheckBox()
        Me.ITALIC119 = New System.Windows.Forms.CheckBox()
        Me.ITALIC118 = New System.Windows.Forms.CheckBox()
        Me.ITALIC18 = New System.Windows.Forms.CheckBox()
        Me.BOLD126 = New System.Windows.Forms.CheckBox()
        Me.BOLD125 = New System.Windows.Forms.CheckBox()
        Me.BOLD124 = New System.Windows.Forms.CheckBox()
        Me.BOLD123 = New System.Windows.Forms.CheckBox()
        Me.BOLD122 = New System.Windows.Forms.CheckBox()
        Me.BOLD121 = New System.Windows.Forms.CheckBox()
        Me.BOLD120 = New System.Windows.Forms.CheckBox()
        Me.BOLD119 = New System.Windows.Forms.CheckBox()
        Me.BOLD118 = New System.Windows.Forms.CheckBox()
        Me.BOLD18 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FONTNAME18 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Fore126 = New System.Windows.Forms.Label()
        Me.Back126 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Fore125 = New System.Windows.Forms.Label()
        Me.Back125 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Fore124 = New System.Windows.Forms.Label()
        Me.Back124 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Fore123 = New System.Windows.Forms.Label()
        Me.Back123 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Fore122 = New System.Windows.Forms.Label()
        Me.Back122 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Fore121 = New System.Windows.Forms.Label()
        Me.Back121 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Fore120 = New System.Windows.Forms.Label()
        Me.Back120 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Fore119 = New System.Windows.Forms.Label()
        Me.Back119 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Fore118 = New System.Windows.Forms.Label()
        Me.Back118 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Fore18 = New System.Windows.Forms.Label()
        Me.Back18 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.FontDialog2 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.TabControlStyle.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.SystemColors.ControlText
        '
        'TabControlStyle
        '
        Me.TabControlStyle.Controls.Add(Me.TabPage1)
        Me.TabControlStyle.Controls.Add(Me.TabPage2)
        Me.TabControlStyle.Controls.Add(Me.TabPage3)
        Me.TabControlStyle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlStyle.Location = New System.Drawing.Point(0, 0)
        Me.TabControlStyle.myBackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabControlStyle.Name = "TabControlStyle"
        Me.TabControlStyle.SelectedIndex = 0
        Me.TabControlStyle.Size = New System.Drawing.Size(836, 426)
        Me.TabControlStyle.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.FONTSIZE263)
        Me.TabPage1.Controls.Add(Me.FONTSIZE262)
        Me.TabPage1.Controls.Add(Me.FONTSIZE261)
        Me.TabPage1.Controls.Add(Me.FONTSIZE260)
        Me.TabPage1.Controls.Add(Me.FONTSIZE35)
        Me.TabPage1.Controls.Add(Me.FONTSIZE34)
        Me.TabPage1.Controls.Add(Me.FONTSIZE37)
        Me.TabPage1.Controls.Add(Me.FONTSIZE259)
        Me.TabPage1.Controls.Add(Me.FONTSIZE258)
        Me.TabPage1.Controls.Add(Me.FONTSIZE257)
        Me.TabPage1.Controls.Add(Me.FONTSIZE256)
        Me.TabPage1.Controls.Add(Me.FONTSIZE33)
        Me.TabPage1.Controls.Add(Me.FONTSIZE32)
        Me.TabPage1.Controls.Add(Me.FONTNAME263)
        Me.TabPage1.Controls.Add(Me.FONTNAME262)
        Me.TabPage1.Controls.Add(Me.FONTNAME261)
        Me.TabPage1.Controls.Add(Me.FONTNAME260)
        Me.TabPage1.Controls.Add(Me.FONTNAME35)
        Me.TabPage1.Controls.Add(Me.FONTNAME34)
        Me.TabPage1.Controls.Add(Me.FONTNAME37)
        Me.TabPage1.Controls.Add(Me.FONTNAME259)
        Me.TabPage1.Controls.Add(Me.FONTNAME258)
        Me.TabPage1.Controls.Add(Me.FONTNAME257)
        Me.TabPage1.Controls.Add(Me.FONTNAME256)
        Me.TabPage1.Controls.Add(Me.FONTNAME33)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.UNDERLINE263)
        Me.TabPage1.Controls.Add(Me.UNDERLINE262)
        Me.TabPage1.Controls.Add(Me.UNDERLINE261)
        Me.TabPage1.Controls.Add(Me.UNDERLINE260)
        Me.TabPage1.Controls.Add(Me.UNDERLINE35)
        Me.TabPage1.Controls.Add(Me.UNDERLINE34)
        Me.TabPage1.Controls.Add(Me.UNDERLINE37)
        Me.TabPage1.Controls.Add(Me.UNDERLINE259)
        Me.TabPage1.Controls.Add(Me.UNDERLINE258)
        Me.TabPage1.Controls.Add(Me.UNDERLINE257)
        Me.TabPage1.Controls.Add(Me.UNDERLINE256)
        Me.TabPage1.Controls.Add(Me.UNDERLINE33)
        Me.TabPage1.Controls.Add(Me.UNDERLINE32)
        Me.TabPage1.Controls.Add(Me.ITALIC263)
        Me.TabPage1.Controls.Add(Me.ITALIC262)
        Me.TabPage1.Controls.Add(Me.ITALIC261)
        Me.TabPage1.Controls.Add(Me.ITALIC260)
        Me.TabPage1.Controls.Add(Me.ITALIC35)
        Me.TabPage1.Controls.Add(Me.ITALIC34)
        Me.TabPage1.Controls.Add(Me.ITALIC37)
        Me.TabPage1.Controls.Add(Me.ITALIC259)
        Me.TabPage1.Controls.Add(Me.ITALIC258)
        Me.TabPage1.Controls.Add(Me.ITALIC257)
        Me.TabPage1.Controls.Add(Me.ITALIC256)
        Me.TabPage1.Controls.Add(Me.ITALIC33)
        Me.TabPage1.Controls.Add(Me.ITALIC32)
        Me.TabPage1.Controls.Add(Me.BOLD263)
        Me.TabPage1.Controls.Add(Me.BOLD262)
        Me.TabPage1.Controls.Add(Me.BOLD261)
        Me.TabPage1.Controls.Add(Me.BOLD260)
        Me.TabPage1.Controls.Add(Me.BOLD35)
        Me.TabPage1.Controls.Add(Me.BOLD34)
        Me.TabPage1.Controls.Add(Me.BOLD37)
        Me.TabPage1.Controls.Add(Me.BOLD259)
        Me.TabPage1.Controls.Add(Me.BOLD258)
        Me.TabPage1.Controls.Add(Me.BOLD257)
        Me.TabPage1.Controls.Add(Me.BOLD256)
        Me.TabPage1.Controls.Add(Me.BOLD33)
        Me.TabPage1.Controls.Add(Me.BOLD32)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.FONTNAME32)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Fore263)
        Me.TabPage1.Controls.Add(Me.Back263)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Fore262)
        Me.TabPage1.Controls.Add(Me.Back262)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Fore261)
        Me.TabPage1.Controls.Add(Me.Back261)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Fore260)
        Me.TabPage1.Controls.Add(Me.Back260)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Fore35)
        Me.TabPage1.Controls.Add(Me.Back35)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Fore34)
        Me.TabPage1.Controls.Add(Me.Back34)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Fore37)
        Me.TabPage1.Controls.Add(Me.Back37)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Fore259)
        Me.TabPage1.Controls.Add(Me.Back259)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Fore258)
        Me.TabPage1.Controls.Add(Me.Back258)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Fore257)
        Me.TabPage1.Controls.Add(Me.Back257)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Fore256)
        Me.TabPage1.Controls.Add(Me.Back256)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Fore33)
        Me.TabPage1.Controls.Add(Me.Back33)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Fore32)
        Me.TabPage1.Controls.Add(Me.Back32)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(828, 397)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Global Styles"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 22)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(835, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 295
        Me.PictureBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(268, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 294
        Me.Label14.Text = "F"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(240, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 18)
        Me.Label10.TabIndex = 293
        Me.Label10.Text = "B"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FONTSIZE263
        '
        Me.FONTSIZE263.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE263.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE263.FormattingEnabled = True
        Me.FONTSIZE263.Location = New System.Drawing.Point(500, 370)
        Me.FONTSIZE263.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE263.Name = "FONTSIZE263"
        Me.FONTSIZE263.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE263.Sorted = True
        Me.FONTSIZE263.TabIndex = 292
        Me.FONTSIZE263.Text = "10"
        '
        'FONTSIZE262
        '
        Me.FONTSIZE262.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE262.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE262.FormattingEnabled = True
        Me.FONTSIZE262.Location = New System.Drawing.Point(500, 342)
        Me.FONTSIZE262.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE262.Name = "FONTSIZE262"
        Me.FONTSIZE262.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE262.Sorted = True
        Me.FONTSIZE262.TabIndex = 291
        Me.FONTSIZE262.Text = "10"
        '
        'FONTSIZE261
        '
        Me.FONTSIZE261.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE261.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE261.FormattingEnabled = True
        Me.FONTSIZE261.Location = New System.Drawing.Point(500, 314)
        Me.FONTSIZE261.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE261.Name = "FONTSIZE261"
        Me.FONTSIZE261.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE261.Sorted = True
        Me.FONTSIZE261.TabIndex = 290
        Me.FONTSIZE261.Text = "10"
        '
        'FONTSIZE260
        '
        Me.FONTSIZE260.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE260.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE260.FormattingEnabled = True
        Me.FONTSIZE260.Location = New System.Drawing.Point(500, 287)
        Me.FONTSIZE260.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE260.Name = "FONTSIZE260"
        Me.FONTSIZE260.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE260.Sorted = True
        Me.FONTSIZE260.TabIndex = 289
        Me.FONTSIZE260.Text = "10"
        '
        'FONTSIZE35
        '
        Me.FONTSIZE35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE35.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE35.FormattingEnabled = True
        Me.FONTSIZE35.Location = New System.Drawing.Point(500, 258)
        Me.FONTSIZE35.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE35.Name = "FONTSIZE35"
        Me.FONTSIZE35.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE35.Sorted = True
        Me.FONTSIZE35.TabIndex = 288
        Me.FONTSIZE35.Text = "10"
        '
        'FONTSIZE34
        '
        Me.FONTSIZE34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE34.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE34.FormattingEnabled = True
        Me.FONTSIZE34.Location = New System.Drawing.Point(500, 230)
        Me.FONTSIZE34.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE34.Name = "FONTSIZE34"
        Me.FONTSIZE34.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE34.Sorted = True
        Me.FONTSIZE34.TabIndex = 287
        Me.FONTSIZE34.Text = "10"
        '
        'FONTSIZE37
        '
        Me.FONTSIZE37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE37.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE37.FormattingEnabled = True
        Me.FONTSIZE37.Location = New System.Drawing.Point(500, 201)
        Me.FONTSIZE37.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE37.Name = "FONTSIZE37"
        Me.FONTSIZE37.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE37.Sorted = True
        Me.FONTSIZE37.TabIndex = 286
        Me.FONTSIZE37.Text = "10"
        '
        'FONTSIZE259
        '
        Me.FONTSIZE259.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE259.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE259.FormattingEnabled = True
        Me.FONTSIZE259.Location = New System.Drawing.Point(500, 174)
        Me.FONTSIZE259.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE259.Name = "FONTSIZE259"
        Me.FONTSIZE259.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE259.Sorted = True
        Me.FONTSIZE259.TabIndex = 285
        Me.FONTSIZE259.Text = "10"
        '
        'FONTSIZE258
        '
        Me.FONTSIZE258.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE258.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE258.FormattingEnabled = True
        Me.FONTSIZE258.Location = New System.Drawing.Point(500, 146)
        Me.FONTSIZE258.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE258.Name = "FONTSIZE258"
        Me.FONTSIZE258.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE258.Sorted = True
        Me.FONTSIZE258.TabIndex = 284
        Me.FONTSIZE258.Text = "10"
        '
        'FONTSIZE257
        '
        Me.FONTSIZE257.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE257.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE257.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE257.FormattingEnabled = True
        Me.FONTSIZE257.Location = New System.Drawing.Point(500, 118)
        Me.FONTSIZE257.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE257.Name = "FONTSIZE257"
        Me.FONTSIZE257.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE257.Sorted = True
        Me.FONTSIZE257.TabIndex = 283
        Me.FONTSIZE257.Text = "10"
        '
        'FONTSIZE256
        '
        Me.FONTSIZE256.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE256.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE256.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE256.FormattingEnabled = True
        Me.FONTSIZE256.Location = New System.Drawing.Point(500, 90)
        Me.FONTSIZE256.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE256.Name = "FONTSIZE256"
        Me.FONTSIZE256.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE256.Sorted = True
        Me.FONTSIZE256.TabIndex = 282
        Me.FONTSIZE256.Text = "10"
        '
        'FONTSIZE33
        '
        Me.FONTSIZE33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE33.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE33.FormattingEnabled = True
        Me.FONTSIZE33.Location = New System.Drawing.Point(500, 62)
        Me.FONTSIZE33.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE33.Name = "FONTSIZE33"
        Me.FONTSIZE33.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE33.Sorted = True
        Me.FONTSIZE33.TabIndex = 281
        Me.FONTSIZE33.Text = "10"
        '
        'FONTSIZE32
        '
        Me.FONTSIZE32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTSIZE32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTSIZE32.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTSIZE32.FormattingEnabled = True
        Me.FONTSIZE32.Location = New System.Drawing.Point(500, 33)
        Me.FONTSIZE32.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTSIZE32.Name = "FONTSIZE32"
        Me.FONTSIZE32.Size = New System.Drawing.Size(80, 24)
        Me.FONTSIZE32.Sorted = True
        Me.FONTSIZE32.TabIndex = 280
        Me.FONTSIZE32.Text = "10"
        '
        'FONTNAME263
        '
        Me.FONTNAME263.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME263.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME263.FormattingEnabled = True
        Me.FONTNAME263.Location = New System.Drawing.Point(296, 370)
        Me.FONTNAME263.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME263.Name = "FONTNAME263"
        Me.FONTNAME263.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME263.Sorted = True
        Me.FONTNAME263.TabIndex = 279
        Me.FONTNAME263.Text = "FONT NAME"
        '
        'FONTNAME262
        '
        Me.FONTNAME262.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME262.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME262.FormattingEnabled = True
        Me.FONTNAME262.Location = New System.Drawing.Point(296, 341)
        Me.FONTNAME262.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME262.Name = "FONTNAME262"
        Me.FONTNAME262.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME262.Sorted = True
        Me.FONTNAME262.TabIndex = 278
        Me.FONTNAME262.Text = "FONT NAME"
        '
        'FONTNAME261
        '
        Me.FONTNAME261.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME261.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME261.FormattingEnabled = True
        Me.FONTNAME261.Location = New System.Drawing.Point(295, 313)
        Me.FONTNAME261.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME261.Name = "FONTNAME261"
        Me.FONTNAME261.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME261.Sorted = True
        Me.FONTNAME261.TabIndex = 277
        Me.FONTNAME261.Text = "FONT NAME"
        '
        'FONTNAME260
        '
        Me.FONTNAME260.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME260.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME260.FormattingEnabled = True
        Me.FONTNAME260.Location = New System.Drawing.Point(296, 285)
        Me.FONTNAME260.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME260.Name = "FONTNAME260"
        Me.FONTNAME260.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME260.Sorted = True
        Me.FONTNAME260.TabIndex = 276
        Me.FONTNAME260.Text = "FONT NAME"
        '
        'FONTNAME35
        '
        Me.FONTNAME35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME35.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME35.FormattingEnabled = True
        Me.FONTNAME35.Location = New System.Drawing.Point(295, 257)
        Me.FONTNAME35.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME35.Name = "FONTNAME35"
        Me.FONTNAME35.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME35.Sorted = True
        Me.FONTNAME35.TabIndex = 275
        Me.FONTNAME35.Text = "FONT NAME"
        '
        'FONTNAME34
        '
        Me.FONTNAME34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME34.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME34.FormattingEnabled = True
        Me.FONTNAME34.Location = New System.Drawing.Point(295, 229)
        Me.FONTNAME34.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME34.Name = "FONTNAME34"
        Me.FONTNAME34.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME34.Sorted = True
        Me.FONTNAME34.TabIndex = 274
        Me.FONTNAME34.Text = "FONT NAME"
        '
        'FONTNAME37
        '
        Me.FONTNAME37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME37.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME37.FormattingEnabled = True
        Me.FONTNAME37.Location = New System.Drawing.Point(296, 201)
        Me.FONTNAME37.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME37.Name = "FONTNAME37"
        Me.FONTNAME37.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME37.Sorted = True
        Me.FONTNAME37.TabIndex = 273
        Me.FONTNAME37.Text = "FONT NAME"
        '
        'FONTNAME259
        '
        Me.FONTNAME259.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME259.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME259.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME259.FormattingEnabled = True
        Me.FONTNAME259.Location = New System.Drawing.Point(296, 173)
        Me.FONTNAME259.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME259.Name = "FONTNAME259"
        Me.FONTNAME259.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME259.Sorted = True
        Me.FONTNAME259.TabIndex = 272
        Me.FONTNAME259.Text = "FONT NAME"
        '
        'FONTNAME258
        '
        Me.FONTNAME258.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.FONTNAME258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FONTNAME258.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FONTNAME258.FormattingEnabled = True
        Me.FONTNAME258.Location = New System.Drawing.Point(296, 146)
        Me.FONTNAME258.Margin = New System.Windows.Forms.Padding(0)
        Me.FONTNAME258.Name = "FONTNAME258"
        Me.FONTNAME258.Size = New System.Drawing.Size(200, 24)
        Me.FONTNAME258.Sorted = True
        Me.FONTNAME258.TabIndex = 271
        Me.FONTNAME258.Text = "FONT NAME"
        '
        'FONTNAME257
        '
        Me.FONTNAME257.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
