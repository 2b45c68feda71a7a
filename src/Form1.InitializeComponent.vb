Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'È possibile modificarla in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tabModel = New System.Windows.Forms.TabControl
        Me.tbpgTreephase = New System.Windows.Forms.TabPage
        Me.pnlThreePhase = New System.Windows.Forms.Panel
        Me.chkOvs053 = New System.Windows.Forms.CheckBox
        Me.chkOvs036 = New System.Windows.Forms.CheckBox
        Me.chkOvs019 = New System.Windows.Forms.CheckBox
        Me.chkOvs052 = New System.Windows.Forms.CheckBox
        Me.chkOvs051 = New System.Windows.Forms.CheckBox
        Me.chkOvs050 = New System.Windows.Forms.CheckBox
        Me.chkOvs049 = New System.Windows.Forms.CheckBox
        Me.chkOvs048 = New System.Windows.Forms.CheckBox
        Me.chkOvs047 = New System.Windows.Forms.CheckBox
        Me.chkOvs046 = New System.Windows.Forms.CheckBox
        Me.chkOvs045 = New System.Windows.Forms.CheckBox
        Me.chkOvs044 = New System.Windows.Forms.CheckBox
        Me.chkOvs043 = New System.Windows.Forms.CheckBox
        Me.chkOvs042 = New System.Windows.Forms.CheckBox
        Me.chkOvs041 = New System.Windows.Forms.CheckBox
        Me.chkOvs040 = New System.Windows.Forms.CheckBox
        Me.chkOvs039 = New System.Windows.Forms.CheckBox
        Me.chkOvs038 = New System.Windows.Forms.CheckBox
        Me.chkOvs037 = New System.Windows.Forms.CheckBox
        Me.chkOvs035 = New System.Windows.Forms.CheckBox
        Me.chkOvs034 = New System.Windows.Forms.CheckBox
        Me.chkOvs033 = New System.Windows.Forms.CheckBox
        Me.chkOvs032 = New System.Windows.Forms.CheckBox
        Me.chkOvs031 = New System.Windows.Forms.CheckBox
        Me.chkOvs030 = New System.Windows.Forms.CheckBox
        Me.chkOvs029 = New System.Windows.Forms.CheckBox
        Me.chkOvs028 = New System.Windows.Forms.CheckBox
        Me.chkOvs027 = New System.Windows.Forms.CheckBox
        Me.chkOvs026 = New System.Windows.Forms.CheckBox
        Me.chkOvs025 = New System.Windows.Forms.CheckBox
        Me.chkOvs024 = New System.Windows.Forms.CheckBox
        Me.chkOvs023 = New System.Windows.Forms.CheckBox
        Me.chkOvs022 = New System.Windows.Forms.CheckBox
        Me.chkOvs021 = New System.Windows.Forms.CheckBox
        Me.chkOvs020 = New System.Windows.Forms.CheckBox
        Me.chkOvs018 = New System.Windows.Forms.CheckBox
        Me.chkOvs017 = New System.Windows.Forms.CheckBox
        Me.chkOvs016 = New System.Windows.Forms.CheckBox
        Me.chkOvs011 = New System.Windows.Forms.CheckBox
        Me.chkOvs010 = New System.Windows.Forms.CheckBox
        Me.chkOvs009 = New System.Windows.Forms.CheckBox
        Me.chkOvs008 = New System.Windows.Forms.CheckBox
        Me.chkOvs007 = New System.Windows.Forms.CheckBox
        Me.chkOvs006 = New System.Windows.Forms.CheckBox
        Me.chkOvs005 = New System.Windows.Forms.CheckBox
        Me.chkOvs004 = New System.Windows.Forms.CheckBox
        Me.chkOvs003 = New System.Windows.Forms.CheckBox
        Me.chkOvs002 = New System.Windows.Forms.CheckBox
        Me.chkOvs001 = New System.Windows.Forms.CheckBox
        Me.chkOvs000 = New System.Windows.Forms.CheckBox
        Me.chkOvs126 = New System.Windows.Forms.CheckBox
        Me.chkOvs068 = New System.Windows.Forms.CheckBox
        Me.chkOvs069 = New System.Windows.Forms.CheckBox
        Me.chkOvs070 = New System.Windows.Forms.CheckBox
        Me.chkOvs090 = New System.Windows.Forms.CheckBox
        Me.chkOvs092 = New System.Windows.Forms.CheckBox
        Me.chkOvs054 = New System.Windows.Forms.CheckBox
        Me.chkOvs055 = New System.Windows.Forms.CheckBox
        Me.chkOvs056 = New System.Windows.Forms.CheckBox
        Me.chkOvs057 = New System.Windows.Forms.CheckBox
        Me.chkOvs058 = New System.Windows.Forms.CheckBox
        Me.chkOvs059 = New System.Windows.Forms.CheckBox
        Me.chkOvs060 = New System.Windows.Forms.CheckBox
        Me.chkOvs061 = New System.Windows.Forms.CheckBox
        Me.chkOvs064 = New System.Windows.Forms.CheckBox
        Me.chkOvs065 = New System.Windows.Forms.CheckBox
        Me.chkOvs066 = New System.Windows.Forms.CheckBox
        Me.chkOvs067 = New System.Windows.Forms.CheckBox
        Me.tbpgsinglephase = New System.Windows.Forms.TabPage
        Me.pnlSinglePhase = New System.Windows.Forms.Panel
        Me.chkOvsM053 = New System.Windows.Forms.CheckBox
        Me.chkOvsM036 = New System.Windows.Forms.CheckBox
        Me.chkOvsM050 = New System.Windows.Forms.CheckBox
        Me.chkOvsM044 = New System.Windows.Forms.CheckBox
        Me.chkOvsM040 = New System.Windows.Forms.CheckBox
        Me.chkOvsM032 = New System.Windows.Forms.CheckBox
        Me.chkOvsM028 = New System.Windows.Forms.CheckBox
        Me.chkOvsM024 = New System.Windows.Forms.CheckBox
        Me.chkOvsM020 = New System.Windows.Forms.CheckBox
        Me.chkOvsM016 = New System.Windows.Forms.CheckBox
        Me.chkOvsM008 = New System.Windows.Forms.CheckBox
        Me.chkOvsM004 = New System.Windows.Forms.CheckBox
        Me.chkOvsM000 = New System.Windows.Forms.CheckBox
        Me.chkOvsM126 = New System.Windows.Forms.CheckBox
        Me.chkOvsM068 = New System.Windows.Forms.CheckBox
        Me.chkOvsM090 = New System.Windows.Forms.CheckBox
        Me.chkOvsM092 = New System.Windows.Forms.CheckBox
        Me.chkOvsM057 = New System.Windows.Forms.CheckBox
        Me.chkOvsM061 = New System.Windows.Forms.CheckBox
        Me.chkOvsM064 = New System.Windows.Forms.CheckBox
        Me.chkOvsM065 = New System.Windows.Forms.CheckBox
        Me.chkOvsM067 = New System.Windows.Forms.CheckBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuLanguage = New System.Windows.Forms.MenuItem
        Me.mnuEnglish = New System.Windows.Forms.MenuItem
        Me.mnuItaliano = New System.Windows.Forms.MenuItem
        Me.mnuGerman = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.lblRate = New System.Windows.Forms.Label
        Me.cmbRate = New System.Windows.Forms.ComboBox
        Me.lblSDCard = New System.Windows.Forms.Label
        Me.cmbDimension = New System.Windows.Forms.ComboBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnEnergies = New System.Windows.Forms.Button
        Me.btnDeselectAll = New System.Windows.Forms.Button
        Me.btnSelectAll = New System.Windows.Forms.Button
        Me.lblMeter = New System.Windows.Forms.Label
        Me.cmbMeterType = New System.Windows.Forms.ComboBox
        Me.lblFormat = New System.Windows.Forms.Label
        Me.cmbDateFormat = New System.Windows.Forms.ComboBox
        Me.grpSeparator = New System.Windows.Forms.GroupBox
        Me.rbtDot = New System.Windows.Forms.RadioButton
        Me.rbtComma = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkUpdateDate = New System.Windows.Forms.CheckBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.tabModel.SuspendLayout()
        Me.tbpgTreephase.SuspendLayout()
        Me.pnlThreePhase.SuspendLayout()
        Me.tbpgsinglephase.SuspendLayout()
        Me.pnlSinglePhase.SuspendLayout()
        Me.grpSeparator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabModel
        '
        Me.tabModel.Controls.Add(Me.tbpgTreephase)
        Me.tabModel.Controls.Add(Me.tbpgsinglephase)
        Me.tabModel.Dock = System.Windows.Forms.DockStyle.Top
        Me.tabModel.ItemSize = New System.Drawing.Size(56, 18)
        Me.tabModel.Location = New System.Drawing.Point(0, 0)
        Me.tabModel.Name = "tabModel"
        Me.tabModel.SelectedIndex = 0
        Me.tabModel.Size = New System.Drawing.Size(910, 472)
        Me.tabModel.TabIndex = 0
        '
        'tbpgTreephase
        '
        Me.tbpgTreephase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbpgTreephase.Controls.Add(Me.pnlThreePhase)
        Me.tbpgTreephase.Location = New System.Drawing.Point(4, 22)
        Me.tbpgTreephase.Name = "tbpgTreephase"
        Me.tbpgTreephase.Size = New System.Drawing.Size(902, 446)
        Me.tbpgTreephase.TabIndex = 0
        Me.tbpgTreephase.Text = "3 - phase"
        '
        'pnlThreePhase
        '
        Me.pnlThreePhase.Controls.Add(Me.chkOvs053)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs036)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs019)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs052)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs051)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs050)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs049)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs048)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs047)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs046)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs045)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs044)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs043)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs042)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs041)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs040)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs039)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs038)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs037)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs035)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs034)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs033)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs032)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs031)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs030)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs029)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs028)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs027)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs026)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs025)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs024)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs023)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs022)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs021)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs020)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs018)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs017)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs016)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs011)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs010)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs009)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs008)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs007)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs006)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs005)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs004)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs003)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs002)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs001)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs000)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs126)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs068)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs069)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs070)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs090)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs092)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs054)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs055)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs056)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs057)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs058)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs059)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs060)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs061)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs064)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs065)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs066)
        Me.pnlThreePhase.Controls.Add(Me.chkOvs067)
        Me.pnlThreePhase.Location = New System.Drawing.Point(8, 16)
        Me.pnlThreePhase.Name = "pnlThreePhase"
        Me.pnlThreePhase.Size = New System.Drawing.Size(888, 424)
        Me.pnlThreePhase.TabIndex = 0
        '
        'chkOvs053
        '
        Me.chkOvs053.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs053.Location = New System.Drawing.Point(426, 392)
        Me.chkOvs053.Name = "chkOvs053"
        Me.chkOvs053.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs053.TabIndex = 50
        Me.chkOvs053.Tag = "53"
        Me.chkOvs053.Text = "ovs(53) - Apparent Power L1"
        '
        'chkOvs036
        '
        Me.chkOvs036.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs036.Location = New System.Drawing.Point(221, 392)
        Me.chkOvs036.Name = "chkOvs036"
        Me.chkOvs036.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs036.TabIndex = 33
        Me.chkOvs036.Tag = "36"
        Me.chkOvs036.Text = "ovs(36) - Exp.React.En.L1 T2"
        '
        'chkOvs019
        '
        Me.chkOvs019.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs019.Location = New System.Drawing.Point(16, 392)
        Me.chkOvs019.Name = "chkOvs019"
        Me.chkOvs019.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs019.TabIndex = 16
        Me.chkOvs019.Tag = "19"
        Me.chkOvs019.Text = "ovs(19) - Exp.Act.En. S T1"
        '
        'chkOvs052
        '
        Me.chkOvs052.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs052.Location = New System.Drawing.Point(426, 368)
        Me.chkOvs052.Name = "chkOvs052"
        Me.chkOvs052.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs052.TabIndex = 49
        Me.chkOvs052.Tag = "52"
        Me.chkOvs052.Text = "ovs(52) - Current L3"
        '
        'chkOvs051
        '
        Me.chkOvs051.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs051.Location = New System.Drawing.Point(426, 344)
        Me.chkOvs051.Name = "chkOvs051"
        Me.chkOvs051.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs051.TabIndex = 48
        Me.chkOvs051.Tag = "51"
        Me.chkOvs051.Text = "ovs(51) - Current L2"
        '
        'chkOvs050
        '
        Me.chkOvs050.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs050.Location = New System.Drawing.Point(426, 320)
        Me.chkOvs050.Name = "chkOvs050"
        Me.chkOvs050.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs050.TabIndex = 47
        Me.chkOvs050.Tag = "50"
        Me.chkOvs050.Text = "ovs(50) - Current L1"
        '
        'chkOvs049
        '
        Me.chkOvs049.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs049.Location = New System.Drawing.Point(426, 296)
        Me.chkOvs049.Name = "chkOvs049"
        Me.chkOvs049.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs049.TabIndex = 46
        Me.chkOvs049.Tag = "49"
        Me.chkOvs049.Text = "ovs(49) - Voltage L3-L1"
        '
        'chkOvs048
        '
        Me.chkOvs048.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs048.Location = New System.Drawing.Point(426, 272)
        Me.chkOvs048.Name = "chkOvs048"
        Me.chkOvs048.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs048.TabIndex = 45
        Me.chkOvs048.Tag = "48"
        Me.chkOvs048.Text = "ovs(48) - Voltage L2-L3"
        '
        'chkOvs047
        '
        Me.chkOvs047.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs047.Location = New System.Drawing.Point(426, 248)
        Me.chkOvs047.Name = "chkOvs047"
        Me.chkOvs047.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs047.TabIndex = 44
        Me.chkOvs047.Tag = "47"
        Me.chkOvs047.Text = "ovs(47) - Voltage L1-L2"
        '
        'chkOvs046
        '
        Me.chkOvs046.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs046.Location = New System.Drawing.Point(426, 224)
        Me.chkOvs046.Name = "chkOvs046"
        Me.chkOvs046.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs046.TabIndex = 43
        Me.chkOvs046.Tag = "46"
        Me.chkOvs046.Text = "ovs(46) - Voltage L3"
        '
        'chkOvs045
        '
        Me.chkOvs045.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs045.Location = New System.Drawing.Point(426, 200)
        Me.chkOvs045.Name = "chkOvs045"
        Me.chkOvs045.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs045.TabIndex = 42
        Me.chkOvs045.Tag = "45"
        Me.chkOvs045.Text = "ovs(45) - Voltage L2"
        '
        'chkOvs044
        '
        Me.chkOvs044.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs044.Location = New System.Drawing.Point(426, 176)
        Me.chkOvs044.Name = "chkOvs044"
        Me.chkOvs044.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs044.TabIndex = 41
        Me.chkOvs044.Tag = "44"
        Me.chkOvs044.Text = "ovs(44) - Voltage L1"
        '
        'chkOvs043
        '
        Me.chkOvs043.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs043.Location = New System.Drawing.Point(426, 152)
        Me.chkOvs043.Name = "chkOvs043"
        Me.chkOvs043.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs043.TabIndex = 40
        Me.chkOvs043.Tag = "43"
        Me.chkOvs043.Text = "ovs(43) - React.Pw S"
        '
        'chkOvs042
        '
        Me.chkOvs042.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs042.Location = New System.Drawing.Point(426, 128)
        Me.chkOvs042.Name = "chkOvs042"
        Me.chkOvs042.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs042.TabIndex = 39
        Me.chkOvs042.Tag = "42"
        Me.chkOvs042.Text = "ovs(42) - React.Pw L3"
        '
        'chkOvs041
        '
        Me.chkOvs041.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs041.Location = New System.Drawing.Point(426, 104)
        Me.chkOvs041.Name = "chkOvs041"
        Me.chkOvs041.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs041.TabIndex = 38
        Me.chkOvs041.Tag = "41"
        Me.chkOvs041.Text = "ovs(41) - React.Pw L2"
        '
        'chkOvs040
        '
        Me.chkOvs040.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs040.Location = New System.Drawing.Point(426, 80)
        Me.chkOvs040.Name = "chkOvs040"
        Me.chkOvs040.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs040.TabIndex = 37
        Me.chkOvs040.Tag = "40"
        Me.chkOvs040.Text = "ovs(40) - React.Pw L1"
        '
        'chkOvs039
        '
        Me.chkOvs039.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs039.Location = New System.Drawing.Point(426, 56)
        Me.chkOvs039.Name = "chkOvs039"
        Me.chkOvs039.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs039.TabIndex = 36
        Me.chkOvs039.Tag = "39"
        Me.chkOvs039.Text = "ovs(39) - Exp.React.En. S T2"
        '
        'chkOvs038
        '
        Me.chkOvs038.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs038.Location = New System.Drawing.Point(426, 32)
        Me.chkOvs038.Name = "chkOvs038"
        Me.chkOvs038.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs038.TabIndex = 35
        Me.chkOvs038.Tag = "38"
        Me.chkOvs038.Text = "ovs(38) - Exp.React.En.L3 T2"
        '
        'chkOvs037
        '
        Me.chkOvs037.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs037.Location = New System.Drawing.Point(426, 8)
        Me.chkOvs037.Name = "chkOvs037"
        Me.chkOvs037.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs037.TabIndex = 34
        Me.chkOvs037.Tag = "37"
        Me.chkOvs037.Text = "ovs(37) - Exp.React.En.L2 T2"
        '
        'chkOvs035
        '
        Me.chkOvs035.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs035.Location = New System.Drawing.Point(221, 368)
        Me.chkOvs035.Name = "chkOvs035"
        Me.chkOvs035.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs035.TabIndex = 32
        Me.chkOvs035.Tag = "35"
        Me.chkOvs035.Text = "ovs(35) - Exp.React.En. S T1"
        '
        'chkOvs034
        '
        Me.chkOvs034.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs034.Location = New System.Drawing.Point(221, 344)
        Me.chkOvs034.Name = "chkOvs034"
        Me.chkOvs034.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs034.TabIndex = 31
        Me.chkOvs034.Tag = "34"
        Me.chkOvs034.Text = "ovs(34) - Exp.React.En.L3 T1"
        '
        'chkOvs033
        '
        Me.chkOvs033.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs033.Location = New System.Drawing.Point(221, 320)
        Me.chkOvs033.Name = "chkOvs033"
        Me.chkOvs033.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs033.TabIndex = 30
        Me.chkOvs033.Tag = "33"
        Me.chkOvs033.Text = "ovs(33) - Exp.React.En.L2 T1"
        '
        'chkOvs032
        '
        Me.chkOvs032.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs032.Location = New System.Drawing.Point(221, 296)
        Me.chkOvs032.Name = "chkOvs032"
        Me.chkOvs032.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs032.TabIndex = 29
        Me.chkOvs032.Tag = "32"
        Me.chkOvs032.Text = "ovs(32) - Exp.React.En.L1 T1"
        '
        'chkOvs031
        '
        Me.chkOvs031.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs031.Location = New System.Drawing.Point(221, 272)
        Me.chkOvs031.Name = "chkOvs031"
        Me.chkOvs031.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs031.TabIndex = 28
        Me.chkOvs031.Tag = "31"
        Me.chkOvs031.Text = "ovs(31) - Imp.React.En. S T2"
        '
        'chkOvs030
        '
        Me.chkOvs030.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs030.Location = New System.Drawing.Point(221, 248)
        Me.chkOvs030.Name = "chkOvs030"
        Me.chkOvs030.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs030.TabIndex = 27
        Me.chkOvs030.Tag = "30"
        Me.chkOvs030.Text = "ovs(30) - Imp.React.En.L3 T2"
        '
        'chkOvs029
        '
        Me.chkOvs029.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs029.Location = New System.Drawing.Point(221, 224)
        Me.chkOvs029.Name = "chkOvs029"
        Me.chkOvs029.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs029.TabIndex = 26
        Me.chkOvs029.Tag = "29"
        Me.chkOvs029.Text = "ovs(29) - Imp.React.En.L2 T2"
        '
        'chkOvs028
        '
        Me.chkOvs028.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs028.Location = New System.Drawing.Point(221, 200)
        Me.chkOvs028.Name = "chkOvs028"
        Me.chkOvs028.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs028.TabIndex = 25
        Me.chkOvs028.Tag = "28"
        Me.chkOvs028.Text = "ovs(28) - Imp.React.En.L1 T2"
        '
        'chkOvs027
        '
        Me.chkOvs027.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs027.Location = New System.Drawing.Point(221, 176)
        Me.chkOvs027.Name = "chkOvs027"
        Me.chkOvs027.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs027.TabIndex = 24
        Me.chkOvs027.Tag = "27"
        Me.chkOvs027.Text = "ovs(27) - Imp.React.En. S T1"
        '
        'chkOvs026
        '
        Me.chkOvs026.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs026.Location = New System.Drawing.Point(221, 152)
        Me.chkOvs026.Name = "chkOvs026"
        Me.chkOvs026.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs026.TabIndex = 23
        Me.chkOvs026.Tag = "26"
        Me.chkOvs026.Text = "ovs(26) - Imp.React.En.L3 T1"
        '
        'chkOvs025
        '
        Me.chkOvs025.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs025.Location = New System.Drawing.Point(221, 128)
        Me.chkOvs025.Name = "chkOvs025"
        Me.chkOvs025.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs025.TabIndex = 22
        Me.chkOvs025.Tag = "25"
        Me.chkOvs025.Text = "ovs(25) - Imp.React.En.L2 T1"
        '
        'chkOvs024
        '
        Me.chkOvs024.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs024.Location = New System.Drawing.Point(221, 104)
        Me.chkOvs024.Name = "chkOvs024"
        Me.chkOvs024.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs024.TabIndex = 21
        Me.chkOvs024.Tag = "24"
        Me.chkOvs024.Text = "ovs(24) - Imp.React.En.L1 T1"
        '
        'chkOvs023
        '
        Me.chkOvs023.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs023.Location = New System.Drawing.Point(221, 80)
        Me.chkOvs023.Name = "chkOvs023"
        Me.chkOvs023.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs023.TabIndex = 20
        Me.chkOvs023.Tag = "23"
        Me.chkOvs023.Text = "ovs(23) - Exp.Act.En. S T2"
        '
        'chkOvs022
        '
        Me.chkOvs022.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs022.Location = New System.Drawing.Point(221, 56)
        Me.chkOvs022.Name = "chkOvs022"
        Me.chkOvs022.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs022.TabIndex = 19
        Me.chkOvs022.Tag = "22"
        Me.chkOvs022.Text = "ovs(22) - Exp.Act.En.L3 T2"
        '
        'chkOvs021
        '
        Me.chkOvs021.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs021.Location = New System.Drawing.Point(221, 32)
        Me.chkOvs021.Name = "chkOvs021"
        Me.chkOvs021.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs021.TabIndex = 18
        Me.chkOvs021.Tag = "21"
        Me.chkOvs021.Text = "ovs(21) - Exp.Act.En.L2 T2"
        '
        'chkOvs020
        '
        Me.chkOvs020.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs020.Location = New System.Drawing.Point(221, 8)
        Me.chkOvs020.Name = "chkOvs020"
        Me.chkOvs020.Size = New System.Drawing.Size(176, 16)
        Me.chkOvs020.TabIndex = 17
        Me.chkOvs020.Tag = "20"
        Me.chkOvs020.Text = "ovs(20) - Exp.Act.En.L1 T2"
        '
        'chkOvs018
        '
        Me.chkOvs018.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs018.Location = New System.Drawing.Point(16, 368)
        Me.chkOvs018.Name = "chkOvs018"
        Me.chkOvs018.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs018.TabIndex = 15
        Me.chkOvs018.Tag = "18"
        Me.chkOvs018.Text = "ovs(18) - Exp.Act.En.L3 T1"
        '
        'chkOvs017
        '
        Me.chkOvs017.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs017.Location = New System.Drawing.Point(16, 344)
        Me.chkOvs017.Name = "chkOvs017"
        Me.chkOvs017.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs017.TabIndex = 14
        Me.chkOvs017.Tag = "17"
        Me.chkOvs017.Text = "ovs(17) - Exp.Act.En.L2 T1"
        '
        'chkOvs016
        '
        Me.chkOvs016.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs016.Location = New System.Drawing.Point(16, 320)
        Me.chkOvs016.Name = "chkOvs016"
        Me.chkOvs016.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs016.TabIndex = 13
        Me.chkOvs016.Tag = "16"
        Me.chkOvs016.Text = "ovs(16) - Exp.Act.En.L1 T1"
        '
        'chkOvs011
        '
        Me.chkOvs011.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs011.Location = New System.Drawing.Point(16, 296)
        Me.chkOvs011.Name = "chkOvs011"
        Me.chkOvs011.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs011.TabIndex = 12
        Me.chkOvs011.Tag = "11"
        Me.chkOvs011.Text = "ovs(11) - Act.Pw S"
        '
        'chkOvs010
        '
        Me.chkOvs010.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs010.Location = New System.Drawing.Point(16, 272)
        Me.chkOvs010.Name = "chkOvs010"
        Me.chkOvs010.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs010.TabIndex = 11
        Me.chkOvs010.Tag = "10"
        Me.chkOvs010.Text = "ovs(10) - Act.Pw L3"
        '
        'chkOvs009
        '
        Me.chkOvs009.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs009.Location = New System.Drawing.Point(16, 248)
        Me.chkOvs009.Name = "chkOvs009"
        Me.chkOvs009.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs009.TabIndex = 10
        Me.chkOvs009.Tag = "9"
        Me.chkOvs009.Text = "ovs(9) - Act.Pw L2"
        '
        'chkOvs008
        '
        Me.chkOvs008.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs008.Location = New System.Drawing.Point(16, 224)
        Me.chkOvs008.Name = "chkOvs008"
        Me.chkOvs008.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs008.TabIndex = 9
        Me.chkOvs008.Tag = "8"
        Me.chkOvs008.Text = "ovs(8) - Act.Pw L1"
        '
        'chkOvs007
        '
        Me.chkOvs007.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs007.Location = New System.Drawing.Point(16, 200)
        Me.chkOvs007.Name = "chkOvs007"
        Me.chkOvs007.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs007.TabIndex = 8
        Me.chkOvs007.Tag = "7"
        Me.chkOvs007.Text = "ovs(7) - Imp.Act.En. S T2"
        '
        'chkOvs006
        '
        Me.chkOvs006.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs006.Location = New System.Drawing.Point(16, 176)
        Me.chkOvs006.Name = "chkOvs006"
        Me.chkOvs006.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs006.TabIndex = 7
        Me.chkOvs006.Tag = "6"
        Me.chkOvs006.Text = "ovs(6) - Imp.Act.En.L3 T2"
        '
        'chkOvs005
        '
        Me.chkOvs005.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs005.Location = New System.Drawing.Point(16, 152)
        Me.chkOvs005.Name = "chkOvs005"
        Me.chkOvs005.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs005.TabIndex = 6
        Me.chkOvs005.Tag = "5"
        Me.chkOvs005.Text = "ovs(5) - Imp.Act.En.L2 T2"
        '
        'chkOvs004
        '
        Me.chkOvs004.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs004.Location = New System.Drawing.Point(16, 128)
        Me.chkOvs004.Name = "chkOvs004"
        Me.chkOvs004.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs004.TabIndex = 5
        Me.chkOvs004.Tag = "4"
        Me.chkOvs004.Text = "ovs(4) - Imp.Act.En.L1 T2"
        '
        'chkOvs003
        '
        Me.chkOvs003.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs003.Location = New System.Drawing.Point(16, 104)
        Me.chkOvs003.Name = "chkOvs003"
        Me.chkOvs003.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs003.TabIndex = 4
        Me.chkOvs003.Tag = "3"
        Me.chkOvs003.Text = "ovs(3) - Imp.Act.En. S T1"
        '
        'chkOvs002
        '
        Me.chkOvs002.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs002.Location = New System.Drawing.Point(16, 80)
        Me.chkOvs002.Name = "chkOvs002"
        Me.chkOvs002.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs002.TabIndex = 3
        Me.chkOvs002.Tag = "2"
        Me.chkOvs002.Text = "ovs(2) - Imp.Act.En.L3 T1"
        '
        'chkOvs001
        '
        Me.chkOvs001.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs001.Location = New System.Drawing.Point(16, 56)
        Me.chkOvs001.Name = "chkOvs001"
        Me.chkOvs001.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs001.TabIndex = 2
        Me.chkOvs001.Tag = "1"
        Me.chkOvs001.Text = "ovs(1) - Imp.Act.En.L2 T1"
        '
        'chkOvs000
        '
        Me.chkOvs000.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs000.Location = New System.Drawing.Point(16, 32)
        Me.chkOvs000.Name = "chkOvs000"
        Me.chkOvs000.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs000.TabIndex = 1
        Me.chkOvs000.Tag = "0"
        Me.chkOvs000.Text = "ovs(0) - Imp.Act.En.L1 T1"
        '
        'chkOvs126
        '
        Me.chkOvs126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs126.Location = New System.Drawing.Point(16, 8)
        Me.chkOvs126.Name = "chkOvs126"
        Me.chkOvs126.Size = New System.Drawing.Size(200, 16)
        Me.chkOvs126.TabIndex = 0
        Me.chkOvs126.Tag = "126"
        Me.chkOvs126.Text = "ovs(126) - Serial Number"
        '
        'chkOvs068
        '
        Me.chkOvs068.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs068.Location = New System.Drawing.Point(632, 296)
        Me.chkOvs068.Name = "chkOvs068"
        Me.chkOvs068.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs068.TabIndex = 63
        Me.chkOvs068.Tag = "68"
        Me.chkOvs068.Text = "ovs(68) - Info phase 1"
        '
        'chkOvs069
        '
        Me.chkOvs069.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs069.Location = New System.Drawing.Point(632, 320)
        Me.chkOvs069.Name = "chkOvs069"
        Me.chkOvs069.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs069.TabIndex = 64
        Me.chkOvs069.Tag = "69"
        Me.chkOvs069.Text = "ovs(69) - Info phase 2"
        '
        'chkOvs070
        '
        Me.chkOvs070.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs070.Location = New System.Drawing.Point(632, 344)
        Me.chkOvs070.Name = "chkOvs070"
        Me.chkOvs070.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs070.TabIndex = 65
        Me.chkOvs070.Tag = "70"
        Me.chkOvs070.Text = "ovs(70) - Info phase 3"
        '
        'chkOvs090
        '
        Me.chkOvs090.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs090.Location = New System.Drawing.Point(632, 368)
        Me.chkOvs090.Name = "chkOvs090"
        Me.chkOvs090.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs090.TabIndex = 66
        Me.chkOvs090.Tag = "90"
        Me.chkOvs090.Text = "ovs(90) - Warning bit"
        '
        'chkOvs092
        '
        Me.chkOvs092.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs092.Location = New System.Drawing.Point(631, 392)
        Me.chkOvs092.Name = "chkOvs092"
        Me.chkOvs092.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs092.TabIndex = 67
        Me.chkOvs092.Tag = "92"
        Me.chkOvs092.Text = "ovs(92) - Operating tariff"
        '
        'chkOvs054
        '
        Me.chkOvs054.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs054.Location = New System.Drawing.Point(632, 8)
        Me.chkOvs054.Name = "chkOvs054"
        Me.chkOvs054.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs054.TabIndex = 51
        Me.chkOvs054.Tag = "54"
        Me.chkOvs054.Text = "ovs(54) - Apparent Power L2"
        '
        'chkOvs055
        '
        Me.chkOvs055.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs055.Location = New System.Drawing.Point(632, 32)
        Me.chkOvs055.Name = "chkOvs055"
        Me.chkOvs055.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs055.TabIndex = 52
        Me.chkOvs055.Tag = "55"
        Me.chkOvs055.Text = "ovs(55) - Apparent Power L3"
        '
        'chkOvs056
        '
        Me.chkOvs056.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs056.Location = New System.Drawing.Point(632, 56)
        Me.chkOvs056.Name = "chkOvs056"
        Me.chkOvs056.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs056.TabIndex = 53
        Me.chkOvs056.Tag = "56"
        Me.chkOvs056.Text = "ovs(56) - Apparent Power S"
        '
        'chkOvs057
        '
        Me.chkOvs057.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs057.Location = New System.Drawing.Point(632, 80)
        Me.chkOvs057.Name = "chkOvs057"
        Me.chkOvs057.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs057.TabIndex = 54
        Me.chkOvs057.Tag = "57"
        Me.chkOvs057.Text = "ovs(57) - Power factor L1"
        '
        'chkOvs058
        '
        Me.chkOvs058.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs058.Location = New System.Drawing.Point(632, 104)
        Me.chkOvs058.Name = "chkOvs058"
        Me.chkOvs058.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs058.TabIndex = 55
        Me.chkOvs058.Tag = "58"
        Me.chkOvs058.Text = "ovs(58) - Power factor L2"
        '
        'chkOvs059
        '
        Me.chkOvs059.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs059.Location = New System.Drawing.Point(632, 128)
        Me.chkOvs059.Name = "chkOvs059"
        Me.chkOvs059.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs059.TabIndex = 56
        Me.chkOvs059.Tag = "59"
        Me.chkOvs059.Text = "ovs(59) - Power factor L3"
        '
        'chkOvs060
        '
        Me.chkOvs060.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs060.Location = New System.Drawing.Point(632, 152)
        Me.chkOvs060.Name = "chkOvs060"
        Me.chkOvs060.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs060.TabIndex = 57
        Me.chkOvs060.Tag = "60"
        Me.chkOvs060.Text = "ovs(60) - Power factor S"
        '
        'chkOvs061
        '
        Me.chkOvs061.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs061.Location = New System.Drawing.Point(632, 176)
        Me.chkOvs061.Name = "chkOvs061"
        Me.chkOvs061.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs061.TabIndex = 58
        Me.chkOvs061.Tag = "61"
        Me.chkOvs061.Text = "ovs(61) - Netfrequency"
        '
        'chkOvs064
        '
        Me.chkOvs064.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs064.Location = New System.Drawing.Point(632, 200)
        Me.chkOvs064.Name = "chkOvs064"
        Me.chkOvs064.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs064.TabIndex = 59
        Me.chkOvs064.Tag = "64"
        Me.chkOvs064.Text = "ovs(64) - Device Type"
        '
        'chkOvs065
        '
        Me.chkOvs065.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs065.Location = New System.Drawing.Point(632, 224)
        Me.chkOvs065.Name = "chkOvs065"
        Me.chkOvs065.Size = New System.Drawing.Size(232, 16)
        Me.chkOvs065.TabIndex = 60
        Me.chkOvs065.Tag = "65"
        Me.chkOvs065.Text = "ovs(65) - Over/Under Voltage"
        '
        'chkOvs066
        '
        Me.chkOvs066.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs066.Location = New System.Drawing.Point(632, 248)
        Me.chkOvs066.Name = "chkOvs066"
        Me.chkOvs066.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs066.TabIndex = 61
        Me.chkOvs066.Tag = "66"
        Me.chkOvs066.Text = "ovs(66) - Phase error"
        '
        'chkOvs067
        '
        Me.chkOvs067.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvs067.Location = New System.Drawing.Point(632, 272)
        Me.chkOvs067.Name = "chkOvs067"
        Me.chkOvs067.Size = New System.Drawing.Size(216, 16)
        Me.chkOvs067.TabIndex = 62
        Me.chkOvs067.Tag = "67"
        Me.chkOvs067.Text = "ovs(67) - Range overflow"
        '
        'tbpgsinglephase
        '
        Me.tbpgsinglephase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tbpgsinglephase.Controls.Add(Me.pnlSinglePhase)
        Me.tbpgsinglephase.Location = New System.Drawing.Point(4, 22)
        Me.tbpgsinglephase.Name = "tbpgsinglephase"
        Me.tbpgsinglephase.Size = New System.Drawing.Size(902, 446)
        Me.tbpgsinglephase.TabIndex = 1
        Me.tbpgsinglephase.Text = "1 - phase"
        '
        'pnlSinglePhase
        '
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM053)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM036)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM050)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM044)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM040)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM032)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM028)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM024)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM020)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM016)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM008)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM004)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM000)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM126)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM068)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM090)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM092)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM057)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM061)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM064)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM065)
        Me.pnlSinglePhase.Controls.Add(Me.chkOvsM067)
        Me.pnlSinglePhase.Location = New System.Drawing.Point(8, 16)
        Me.pnlSinglePhase.Name = "pnlSinglePhase"
        Me.pnlSinglePhase.Size = New System.Drawing.Size(824, 424)
        Me.pnlSinglePhase.TabIndex = 1
        '
        'chkOvsM053
        '
        Me.chkOvsM053.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM053.Location = New System.Drawing.Point(363, 84)
        Me.chkOvsM053.Name = "chkOvsM053"
        Me.chkOvsM053.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM053.TabIndex = 68
        Me.chkOvsM053.Tag = "53"
        Me.chkOvsM053.Text = "ovs(53) - Apparent Power "
        '
        'chkOvsM036
        '
        Me.chkOvsM036.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM036.Location = New System.Drawing.Point(14, 350)
        Me.chkOvsM036.Name = "chkOvsM036"
        Me.chkOvsM036.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM036.TabIndex = 33
        Me.chkOvsM036.Tag = "36"
        Me.chkOvsM036.Text = "ovs(36) - Exported Reactive Energy T2"
        '
        'chkOvsM050
        '
        Me.chkOvsM050.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM050.Location = New System.Drawing.Point(363, 46)
        Me.chkOvsM050.Name = "chkOvsM050"
        Me.chkOvsM050.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM050.TabIndex = 47
        Me.chkOvsM050.Tag = "50"
        Me.chkOvsM050.Text = "ovs(50) - Current"
        '
        'chkOvsM044
        '
        Me.chkOvsM044.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM044.Location = New System.Drawing.Point(363, 8)
        Me.chkOvsM044.Name = "chkOvsM044"
        Me.chkOvsM044.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM044.TabIndex = 41
        Me.chkOvsM044.Tag = "44"
        Me.chkOvsM044.Text = "ovs(44) - Voltage"
        '
        'chkOvsM040
        '
        Me.chkOvsM040.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM040.Location = New System.Drawing.Point(14, 388)
        Me.chkOvsM040.Name = "chkOvsM040"
        Me.chkOvsM040.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM040.TabIndex = 37
        Me.chkOvsM040.Tag = "40"
        Me.chkOvsM040.Text = "ovs(40) - Reactive Power"
        '
        'chkOvsM032
        '
        Me.chkOvsM032.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM032.Location = New System.Drawing.Point(14, 312)
        Me.chkOvsM032.Name = "chkOvsM032"
        Me.chkOvsM032.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM032.TabIndex = 29
        Me.chkOvsM032.Tag = "32"
        Me.chkOvsM032.Text = "ovs(32) - Exported Reactive Energy T1"
        '
        'chkOvsM028
        '
        Me.chkOvsM028.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM028.Location = New System.Drawing.Point(14, 274)
        Me.chkOvsM028.Name = "chkOvsM028"
        Me.chkOvsM028.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM028.TabIndex = 25
        Me.chkOvsM028.Tag = "28"
        Me.chkOvsM028.Text = "ovs(28) - Imported Reactive Energy T2"
        '
        'chkOvsM024
        '
        Me.chkOvsM024.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM024.Location = New System.Drawing.Point(14, 236)
        Me.chkOvsM024.Name = "chkOvsM024"
        Me.chkOvsM024.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM024.TabIndex = 21
        Me.chkOvsM024.Tag = "24"
        Me.chkOvsM024.Text = "ovs(24) - Imported Reactive Energy T1"
        '
        'chkOvsM020
        '
        Me.chkOvsM020.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM020.Location = New System.Drawing.Point(14, 198)
        Me.chkOvsM020.Name = "chkOvsM020"
        Me.chkOvsM020.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM020.TabIndex = 17
        Me.chkOvsM020.Tag = "20"
        Me.chkOvsM020.Text = "ovs(20) - Exported Active Energy T2"
        '
        'chkOvsM016
        '
        Me.chkOvsM016.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM016.Location = New System.Drawing.Point(14, 160)
        Me.chkOvsM016.Name = "chkOvsM016"
        Me.chkOvsM016.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM016.TabIndex = 13
        Me.chkOvsM016.Tag = "16"
        Me.chkOvsM016.Text = "ovs(16) - Exported Active Energy T1"
        '
        'chkOvsM008
        '
        Me.chkOvsM008.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM008.Location = New System.Drawing.Point(14, 122)
        Me.chkOvsM008.Name = "chkOvsM008"
        Me.chkOvsM008.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM008.TabIndex = 9
        Me.chkOvsM008.Tag = "8"
        Me.chkOvsM008.Text = "ovs(8) - Active Power"
        '
        'chkOvsM004
        '
        Me.chkOvsM004.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM004.Location = New System.Drawing.Point(14, 84)
        Me.chkOvsM004.Name = "chkOvsM004"
        Me.chkOvsM004.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM004.TabIndex = 5
        Me.chkOvsM004.Tag = "4"
        Me.chkOvsM004.Text = "ovs(4) - Imported Active Energy T2"
        '
        'chkOvsM000
        '
        Me.chkOvsM000.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM000.Location = New System.Drawing.Point(14, 46)
        Me.chkOvsM000.Name = "chkOvsM000"
        Me.chkOvsM000.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM000.TabIndex = 1
        Me.chkOvsM000.Tag = "0"
        Me.chkOvsM000.Text = "ovs(0) - Imported Active Energy T1"
        '
        'chkOvsM126
        '
        Me.chkOvsM126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM126.Location = New System.Drawing.Point(14, 8)
        Me.chkOvsM126.Name = "chkOvsM126"
        Me.chkOvsM126.Size = New System.Drawing.Size(234, 16)
        Me.chkOvsM126.TabIndex = 0
        Me.chkOvsM126.Tag = "126"
        Me.chkOvsM126.Text = "ovs(126) - Serial Number"
        '
        'chkOvsM068
        '
        Me.chkOvsM068.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM068.Location = New System.Drawing.Point(363, 312)
        Me.chkOvsM068.Name = "chkOvsM068"
        Me.chkOvsM068.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM068.TabIndex = 63
        Me.chkOvsM068.Tag = "68"
        Me.chkOvsM068.Text = "ovs(68) - Info phase"
        '
        'chkOvsM090
        '
        Me.chkOvsM090.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM090.Location = New System.Drawing.Point(363, 350)
        Me.chkOvsM090.Name = "chkOvsM090"
        Me.chkOvsM090.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM090.TabIndex = 66
        Me.chkOvsM090.Tag = "90"
        Me.chkOvsM090.Text = "ovs(90) - Warning bit"
        '
        'chkOvsM092
        '
        Me.chkOvsM092.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM092.Location = New System.Drawing.Point(363, 388)
        Me.chkOvsM092.Name = "chkOvsM092"
        Me.chkOvsM092.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM092.TabIndex = 67
        Me.chkOvsM092.Tag = "92"
        Me.chkOvsM092.Text = "ovs(92) - Operating tariff"
        '
        'chkOvsM057
        '
        Me.chkOvsM057.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM057.Location = New System.Drawing.Point(363, 122)
        Me.chkOvsM057.Name = "chkOvsM057"
        Me.chkOvsM057.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM057.TabIndex = 54
        Me.chkOvsM057.Tag = "57"
        Me.chkOvsM057.Text = "ovs(57) - Power factor "
        '
        'chkOvsM061
        '
        Me.chkOvsM061.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM061.Location = New System.Drawing.Point(363, 160)
        Me.chkOvsM061.Name = "chkOvsM061"
        Me.chkOvsM061.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM061.TabIndex = 58
        Me.chkOvsM061.Tag = "61"
        Me.chkOvsM061.Text = "ovs(61) - Netfrequency"
        '
        'chkOvsM064
        '
        Me.chkOvsM064.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM064.Location = New System.Drawing.Point(363, 198)
        Me.chkOvsM064.Name = "chkOvsM064"
        Me.chkOvsM064.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM064.TabIndex = 59
        Me.chkOvsM064.Tag = "64"
        Me.chkOvsM064.Text = "ovs(64) - Device Type"
        '
        'chkOvsM065
        '
        Me.chkOvsM065.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM065.Location = New System.Drawing.Point(363, 236)
        Me.chkOvsM065.Name = "chkOvsM065"
        Me.chkOvsM065.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM065.TabIndex = 60
        Me.chkOvsM065.Tag = "65"
        Me.chkOvsM065.Text = "ovs(65) - Over/Under Voltage"
        '
        'chkOvsM067
        '
        Me.chkOvsM067.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkOvsM067.Location = New System.Drawing.Point(363, 274)
        Me.chkOvsM067.Name = "chkOvsM067"
        Me.chkOvsM067.Size = New System.Drawing.Size(358, 16)
        Me.chkOvsM067.TabIndex = 62
        Me.chkOvsM067.Tag = "67"
        Me.chkOvsM067.Text = "ovs(67) - Range overflow"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOpen, Me.mnuSave, Me.mnuLanguage, Me.mnuExit})
        '
        'mnuOpen
        '
        Me.mnuOpen.Index = 0
        Me.mnuOpen.Text = "&Open"
        '
        'mnuSave
        '
        Me.mnuSave.Index = 1
        Me.mnuSave.Text = "&Save"
        '
        'mnuLanguage
        '
        Me.mnuLanguage.Index = 2
        Me.mnuLanguage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuEnglish, Me.mnuItaliano, Me.mnuGerman})
        Me.mnuLanguage.Text = "&Language"
        '
        'mnuEnglish
        '
        Me.mnuEnglish.Index = 0
        Me.mnuEnglish.RadioCheck = True
        Me.mnuEnglish.Text = "&English"
        '
        'mnuItaliano
        '
        Me.mnuItaliano.Index = 1
        Me.mnuItaliano.Text = "&Italiano"
        '
        'mnuGerman
        '
        Me.mnuGerman.Index = 2
        Me.mnuGerman.RadioCheck = True
        Me.mnuGerman.Text = "&Deutsch"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 3
        Me.mnuExit.Text = "&Exit"
        '
        'lblRate
        '
        Me.lblRate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRate.Location = New System.Drawing.Point(264, 480)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(88, 24)
        Me.lblRate.TabIndex = 21
        Me.lblRate.Text = "Recording rate"
        Me.lblRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbRate
        '
        Me.cmbRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRate.ItemHeight = 13
        Me.cmbRate.Items.AddRange(New Object() {"30 Sec.", "1 Min.", "2 Min.", "5 Min.", "10 Min.", "15 Min.", "30 Min.", "1 Hour", "2 Hours", "3 Hours", "4 Hours", "6 Hours", "8 Hours", "12 Hours", "24 Hours"})
        Me.cmbRate.Location = New System.Drawing.Point(272, 512)
        Me.cmbRate.Name = "cmbRate"
        Me.cmbRate.Size = New System.Drawing.Size(80, 21)
        Me.cmbRate.TabIndex = 20
        '
        'lblSDCard
        '
        Me.lblSDCard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSDCard.Location = New System.Drawing.Point(24, 480)
        Me.lblSDCard.Name = "lblSDCard"
        Me.lblSDCard.Size = New System.Drawing.Size(112, 24)
        Me.lblSDCard.TabIndex = 19
        Me.lblSDCard.Text = "SD card dimension"
        Me.lblSDCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbDimension
        '
        Me.cmbDimension.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDimension.ItemHeight = 13
        Me.cmbDimension.Items.AddRange(New Object() {"1G", "2G", "4G", "8G"})
        Me.cmbDimension.Location = New System.Drawing.Point(48, 512)
        Me.cmbDimension.Name = "cmbDimension"
        Me.cmbDimension.Size = New System.Drawing.Size(48, 21)
        Me.cmbDimension.TabIndex = 18
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnExit.Location = New System.Drawing.Point(736, 576)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(104, 40)
        Me.btnExit.TabIndex = 17
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnEnergies
        '
        Me.btnEnergies.BackColor = System.Drawing.SystemColors.Control
        Me.btnEnergies.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnergies.Location = New System.Drawing.Point(552, 576)
        Me.btnEnergies.Name = "btnEnergies"
        Me.btnEnergies.Size = New System.Drawing.Size(104, 40)
        Me.btnEnergies.TabIndex = 16
        Me.btnEnergies.Text = "Select Energies"
        Me.btnEnergies.UseVisualStyleBackColor = False
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnDeselectAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDeselectAll.Location = New System.Drawing.Point(424, 576)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(104, 40)
        Me.btnDeselectAll.TabIndex = 15
        Me.btnDeselectAll.Text = "Deselect all"
        Me.btnDeselectAll.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelectAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSelectAll.Location = New System.Drawing.Point(296, 576)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(104, 40)
        Me.btnSelectAll.TabIndex = 14
        Me.btnSelectAll.Text = "Select all"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'lblMeter
        '
        Me.lblMeter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblMeter.Location = New System.Drawing.Point(144, 480)
        Me.lblMeter.Name = "lblMeter"
        Me.lblMeter.Size = New System.Drawing.Size(104, 24)
        Me.lblMeter.TabIndex = 24
        Me.lblMeter.Text = "Connected Meter"
        Me.lblMeter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbMeterType
        '
        Me.cmbMeterType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMeterType.ItemHeight = 13
        Me.cmbMeterType.Items.AddRange(New Object() {"3 - phase", "1 - phase"})
        Me.cmbMeterType.Location = New System.Drawing.Point(144, 512)
        Me.cmbMeterType.Name = "cmbMeterType"
        Me.cmbMeterType.Size = New System.Drawing.Size(80, 21)
        Me.cmbMeterType.TabIndex = 23
        '
        'lblFormat
        '
        Me.lblFormat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFormat.Location = New System.Drawing.Point(368, 480)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(96, 24)
        Me.lblFormat.TabIndex = 27
        Me.lblFormat.Text = "Date format"
        Me.lblFormat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbDateFormat
        '
        Me.cmbDateFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDateFormat.ItemHeight = 13
        Me.cmbDateFormat.Items.AddRange(New Object() {"DD/MM/YY", "DD.MM.YY", "MM/DD/YY", "MM.DD.YY"})
        Me.cmbDateFormat.Location = New System.Drawing.Point(368, 512)
        Me.cmbDateFormat.Name = "cmbDateFormat"
        Me.cmbDateFormat.Size = New System.Drawing.Size(96, 21)
        Me.cmbDateFormat.TabIndex = 26
        '
        'grpSeparator
        '
        Me.grpSeparator.Controls.Add(Me.rbtDot)
        Me.grpSeparator.Controls.Add(Me.rbtComma)
        Me.grpSeparator.Location = New System.Drawing.Point(528, 480)
        Me.grpSeparator.Name = "grpSeparator"
        Me.grpSeparator.Size = New System.Drawing.Size(200, 72)
        Me.grpSeparator.TabIndex = 30
        Me.grpSeparator.TabStop = False
        Me.grpSeparator.Text = "Decimal separator"
        '
        'rbtDot
        '
        Me.rbtDot.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbtDot.Location = New System.Drawing.Point(16, 48)
        Me.rbtDot.Name = "rbtDot"
        Me.rbtDot.Size = New System.Drawing.Size(80, 16)
        Me.rbtDot.TabIndex = 1
        Me.rbtDot.Text = ". (dot)"
        '
        'rbtComma
        '
        Me.rbtComma.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbtComma.Location = New System.Drawing.Point(16, 24)
        Me.rbtComma.Name = "rbtComma"
        Me.rbtComma.Size = New System.Drawing.Size(88, 16)
        Me.rbtComma.TabIndex = 0
        Me.rbtComma.Text = ", (comma)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.chkUpdateDate)
        Me.Panel1.Controls.Add(Me.lblDate)
        Me.Panel1.Location = New System.Drawing.Point(16, 552)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 72)
        Me.Panel1.TabIndex = 31
        '
        'chkUpdateDate
        '
        Me.chkUpdateDate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUpdateDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUpdateDate.Location = New System.Drawing.Point(8, 40)
        Me.chkUpdateDate.Name = "chkUpdateDate"
        Me.chkUpdateDate.Size = New System.Drawing.Size(224, 16)
        Me.chkUpdateDate.TabIndex = 27
        Me.chkUpdateDate.Text = "Update date/time"
        Me.chkUpdateDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDate
        '
        Me.lblDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDate.Location = New System.Drawing.Point(8, 16)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(224, 16)
        Me.lblDate.TabIndex = 26
        Me.lblDate.Text = "Date and time:"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(910, 637)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.grpSeparator)
        Me.Controls.Add(Me.lblFormat)
        Me.Controls.Add(Me.cmbDateFormat)
        Me.Controls.Add(Me.lblMeter)
        Me.Controls.Add(Me.cmbMeterType)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.cmbRate)
        Me.Controls.Add(Me.lblSDCard)
        Me.Controls.Add(Me.cmbDimension)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnEnergies)
        Me.Controls.Add(Me.btnDeselectAll)
        Me.Controls.Add(Me.btnSelectAll)
        Me.Controls.Add(Me.tabModel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "SD Card"
        Me.tabModel.ResumeLayout(False)
        Me.tbpgTreephase.ResumeLayout(False)
        Me.pnlThreePhase.ResumeLayout(False)
        Me.tbpgsinglephase.ResumeLayout(False)
        Me.pnlSinglePhase.ResumeLayout(False)
        Me.grpSeparator.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
