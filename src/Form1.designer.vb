<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
    Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SelectProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PCDI10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PCDI10VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.TabControl1 = New System.Windows.Forms.TabControl()
    Me.TabIgnParameters = New System.Windows.Forms.TabPage()
    Me.Label89 = New System.Windows.Forms.Label()
    Me.Advance = New System.Windows.Forms.NumericUpDown()
    Me.IgnMapSwitch = New System.Windows.Forms.CheckBox()
    Me.Label88 = New System.Windows.Forms.Label()
    Me.ShiftKillTime = New System.Windows.Forms.NumericUpDown()
    Me.Label87 = New System.Windows.Forms.Label()
    Me.ShiftLight = New System.Windows.Forms.NumericUpDown()
    Me.Label86 = New System.Windows.Forms.Label()
    Me.IgnitionMap = New System.Windows.Forms.NumericUpDown()
    Me.Label85 = New System.Windows.Forms.Label()
    Me.PulsesPerRev = New System.Windows.Forms.NumericUpDown()
    Me.Label84 = New System.Windows.Forms.Label()
    Me.DelayComp = New System.Windows.Forms.NumericUpDown()
    Me.Label83 = New System.Windows.Forms.Label()
    Me.RevLimit = New System.Windows.Forms.NumericUpDown()
    Me.Label82 = New System.Windows.Forms.Label()
    Me.StaticAngle = New System.Windows.Forms.NumericUpDown()
    Me.GroupBox_IgnMap2 = New System.Windows.Forms.GroupBox()
    Me.Label94 = New System.Windows.Forms.Label()
    Me.ButtonMinusIgn2 = New System.Windows.Forms.Button()
    Me.ButtonPlusIgn2 = New System.Windows.Forms.Button()
    Me.IgnAnglePoint10Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint9Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint8Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint7Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint6Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.IgnAnglePoint5Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint4Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint3Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint2Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint1Map2 = New System.Windows.Forms.NumericUpDown()
    Me.NrIgnPoints2 = New System.Windows.Forms.NumericUpDown()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint6Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint1Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint2Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint3Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint4Map2 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint5Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label30 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint7Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint8Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label32 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint9Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label33 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint10Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label34 = New System.Windows.Forms.Label()
    Me.Label35 = New System.Windows.Forms.Label()
    Me.Label36 = New System.Windows.Forms.Label()
    Me.Label37 = New System.Windows.Forms.Label()
    Me.Label38 = New System.Windows.Forms.Label()
    Me.Label39 = New System.Windows.Forms.Label()
    Me.GroupBox_IgnMap1 = New System.Windows.Forms.GroupBox()
    Me.Label199 = New System.Windows.Forms.Label()
    Me.IgnAnglePoint10Map1 = New System.Windows.Forms.NumericUpDown()
    Me.ButtonMinusIgn1 = New System.Windows.Forms.Button()
    Me.NrIgnPoints1 = New System.Windows.Forms.NumericUpDown()
    Me.ButtonPlusIgn1 = New System.Windows.Forms.Button()
    Me.IgnAnglePoint9Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.IgnAnglePoint8Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint6Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint7Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.IgnAnglePoint6Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.IgnAnglePoint5Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint1Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint4Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint2Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint3Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint3Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint2Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint4Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnAnglePoint1Map1 = New System.Windows.Forms.NumericUpDown()
    Me.IgnRpmPoint5Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint7Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint8Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint9Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.IgnRpmPoint10Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.Label23 = New System.Windows.Forms.Label()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.TabPvParameters = New System.Windows.Forms.TabPage()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.ButtonTestPvOpen = New System.Windows.Forms.Button()
    Me.ButtonTestPvClose = New System.Windows.Forms.Button()
    Me.PowerUpTest = New System.Windows.Forms.CheckBox()
    Me.Label93 = New System.Windows.Forms.Label()
    Me.Deviation = New System.Windows.Forms.NumericUpDown()
    Me.Label92 = New System.Windows.Forms.Label()
    Me.PvOpenPosition = New System.Windows.Forms.NumericUpDown()
    Me.Label91 = New System.Windows.Forms.Label()
    Me.PvClosePosition = New System.Windows.Forms.NumericUpDown()
    Me.Label90 = New System.Windows.Forms.Label()
    Me.PvMap = New System.Windows.Forms.NumericUpDown()
    Me.Pv5Group = New System.Windows.Forms.GroupBox()
    Me.PvAnglePoint8Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint7Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint6Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint5Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint4Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint3Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint2Map5 = New System.Windows.Forms.NumericUpDown()
    Me.NrPvPoints5 = New System.Windows.Forms.NumericUpDown()
    Me.Label71 = New System.Windows.Forms.Label()
    Me.PvRpmPoint6Map5 = New System.Windows.Forms.NumericUpDown()
    Me.Label72 = New System.Windows.Forms.Label()
    Me.Label73 = New System.Windows.Forms.Label()
    Me.PvRpmPoint1Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint2Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint3Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint4Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint1Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint5Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint7Map5 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint8Map5 = New System.Windows.Forms.NumericUpDown()
    Me.Label74 = New System.Windows.Forms.Label()
    Me.Label75 = New System.Windows.Forms.Label()
    Me.Label76 = New System.Windows.Forms.Label()
    Me.Label77 = New System.Windows.Forms.Label()
    Me.Label78 = New System.Windows.Forms.Label()
    Me.Label79 = New System.Windows.Forms.Label()
    Me.Label80 = New System.Windows.Forms.Label()
    Me.Label81 = New System.Windows.Forms.Label()
    Me.Pv4Group = New System.Windows.Forms.GroupBox()
    Me.PvAnglePoint8Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint7Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint6Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint5Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint4Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint3Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint2Map4 = New System.Windows.Forms.NumericUpDown()
    Me.NrPvPoints4 = New System.Windows.Forms.NumericUpDown()
    Me.Label60 = New System.Windows.Forms.Label()
    Me.PvRpmPoint6Map4 = New System.Windows.Forms.NumericUpDown()
    Me.Label61 = New System.Windows.Forms.Label()
    Me.Label62 = New System.Windows.Forms.Label()
    Me.PvRpmPoint1Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint2Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint3Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint4Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint1Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint5Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint7Map4 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint8Map4 = New System.Windows.Forms.NumericUpDown()
    Me.Label63 = New System.Windows.Forms.Label()
    Me.Label64 = New System.Windows.Forms.Label()
    Me.Label65 = New System.Windows.Forms.Label()
    Me.Label66 = New System.Windows.Forms.Label()
    Me.Label67 = New System.Windows.Forms.Label()
    Me.Label68 = New System.Windows.Forms.Label()
    Me.Label69 = New System.Windows.Forms.Label()
    Me.Label70 = New System.Windows.Forms.Label()
    Me.Pv3Group = New System.Windows.Forms.GroupBox()
    Me.PvAnglePoint8Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint7Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint6Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint5Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint4Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint3Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint2Map3 = New System.Windows.Forms.NumericUpDown()
    Me.NrPvPoints3 = New System.Windows.Forms.NumericUpDown()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.PvRpmPoint6Map3 = New System.Windows.Forms.NumericUpDown()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label43 = New System.Windows.Forms.Label()
    Me.PvRpmPoint1Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint2Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint3Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint4Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint1Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint5Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint7Map3 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint8Map3 = New System.Windows.Forms.NumericUpDown()
    Me.Label44 = New System.Windows.Forms.Label()
    Me.Label53 = New System.Windows.Forms.Label()
    Me.Label54 = New System.Windows.Forms.Label()
    Me.Label55 = New System.Windows.Forms.Label()
    Me.Label56 = New System.Windows.Forms.Label()
    Me.Label57 = New System.Windows.Forms.Label()
    Me.Label58 = New System.Windows.Forms.Label()
    Me.Label59 = New System.Windows.Forms.Label()
    Me.Pv2Group = New System.Windows.Forms.GroupBox()
    Me.PvAnglePoint8Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint7Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint6Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint5Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint4Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint3Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint2Map2 = New System.Windows.Forms.NumericUpDown()
    Me.NrPvPoints2 = New System.Windows.Forms.NumericUpDown()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.PvRpmPoint6Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.PvRpmPoint1Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint2Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint3Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint4Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint1Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint5Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint7Map2 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint8Map2 = New System.Windows.Forms.NumericUpDown()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.Pv1Group = New System.Windows.Forms.GroupBox()
    Me.PvAnglePoint8Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint7Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint6Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint5Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint4Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint3Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint2Map1 = New System.Windows.Forms.NumericUpDown()
    Me.NrPvPoints1 = New System.Windows.Forms.NumericUpDown()
    Me.Label40 = New System.Windows.Forms.Label()
    Me.PvRpmPoint6Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label41 = New System.Windows.Forms.Label()
    Me.Label42 = New System.Windows.Forms.Label()
    Me.PvRpmPoint1Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint2Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint3Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint4Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvAnglePoint1Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint5Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint7Map1 = New System.Windows.Forms.NumericUpDown()
    Me.PvRpmPoint8Map1 = New System.Windows.Forms.NumericUpDown()
    Me.Label45 = New System.Windows.Forms.Label()
    Me.Label46 = New System.Windows.Forms.Label()
    Me.Label47 = New System.Windows.Forms.Label()
    Me.Label48 = New System.Windows.Forms.Label()
    Me.Label49 = New System.Windows.Forms.Label()
    Me.Label50 = New System.Windows.Forms.Label()
    Me.Label51 = New System.Windows.Forms.Label()
    Me.Label52 = New System.Windows.Forms.Label()
    Me.TextBoxFTconnect = New System.Windows.Forms.Label()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.TextBoxAVRconnect = New System.Windows.Forms.Label()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.TextBoxSoftwareVer = New System.Windows.Forms.Label()
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.ButtonProgram = New System.Windows.Forms.Button()
    Me.LabelProgram = New System.Windows.Forms.Label()
    Me.LabelRead = New System.Windows.Forms.Label()
    Me.ButtonRead = New System.Windows.Forms.Button()
    Me.GroupBox10 = New System.Windows.Forms.GroupBox()
    Me.LabelProductSelected = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.ProgressBar = New System.Windows.Forms.ProgressBar()
    Me.MenuStrip1.SuspendLayout()
    Me.TabControl1.SuspendLayout()
    Me.TabIgnParameters.SuspendLayout()
    CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox_IgnMap2.SuspendLayout()
    CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox_IgnMap1.SuspendLayout()
    CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPvParameters.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    CType(Me.Deviation, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvOpenPosition, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvClosePosition, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvMap, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Pv5Group.SuspendLayout()
    CType(Me.PvAnglePoint8Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint7Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint6Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint5Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint4Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint3Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint2Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrPvPoints5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint6Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint1Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint2Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint3Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint4Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint1Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint5Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint7Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint8Map5, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Pv4Group.SuspendLayout()
    CType(Me.PvAnglePoint8Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint7Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint6Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint5Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint4Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint3Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint2Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrPvPoints4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint6Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint1Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint2Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint3Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint4Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint1Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint5Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint7Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint8Map4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Pv3Group.SuspendLayout()
    CType(Me.PvAnglePoint8Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint7Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint6Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint5Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint4Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint3Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint2Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrPvPoints3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint6Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint1Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint2Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint3Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint4Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint1Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint5Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint7Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint8Map3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Pv2Group.SuspendLayout()
    CType(Me.PvAnglePoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrPvPoints2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Pv1Group.SuspendLayout()
    CType(Me.PvAnglePoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NrPvPoints1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvAnglePoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PvRpmPoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    Me.GroupBox4.SuspendLayout()
    Me.GroupBox10.SuspendLayout()
    Me.SuspendLayout()
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.SelectProductToolStripMenuItem, Me.AboutToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
    Me.MenuStrip1.TabIndex = 37
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    'FileToolStripMenuItem
    '
    Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1})
    Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
    Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
    Me.FileToolStripMenuItem.Text = "File"
    '
    'OpenToolStripMenuItem
    '
    Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
    Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
    Me.OpenToolStripMenuItem.Text = "Open"
    '
    'SaveToolStripMenuItem1
    '
    Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
    Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
    Me.SaveToolStripMenuItem1.Text = "Save As"
    '
    'ConnectToolStripMenuItem
    '
    Me.ConnectToolStripMenuItem.AccessibleName = "Monitor"
    Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
    Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
    Me.ConnectToolStripMenuItem.Text = "Monitor"
    '
    'SelectProductToolStripMenuItem
    '
    Me.SelectProductToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PCDI10ToolStripMenuItem, Me.PCDI10VToolStripMenuItem})
    Me.SelectProductToolStripMenuItem.Name = "SelectProductToolStripMenuItem"
    Me.SelectProductToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
    Me.SelectProductToolStripMenuItem.Text = "Select Product"
    '
    'PCDI10ToolStripMenuItem
    '
    Me.PCDI10ToolStripMenuItem.Name = "PCDI10ToolStripMenuItem"
    Me.PCDI10ToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
    Me.PCDI10ToolStripMenuItem.Text = "PCDI-10"
    '
    'PCDI10VToolStripMenuItem
    '
    Me.PCDI10VToolStripMenuItem.Name = "PCDI10VToolStripMenuItem"
    Me.PCDI10VToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
    Me.PCDI10VToolStripMenuItem.Text = "PCDI-10V"
    '
    'AboutToolStripMenuItem
    '
    Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
    Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
    Me.AboutToolStripMenuItem.Text = "About"
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabIgnParameters)
    Me.TabControl1.Controls.Add(Me.TabPvParameters)
    Me.TabControl1.Enabled = False
    Me.TabControl1.Location = New System.Drawing.Point(12, 112)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(730, 583)
    Me.TabControl1.TabIndex = 45
    '
    'TabIgnParameters
    '
    Me.TabIgnParameters.Controls.Add(Me.Label89)
    Me.TabIgnParameters.Controls.Add(Me.Advance)
    Me.TabIgnParameters.Controls.Add(Me.IgnMapSwitch)
    Me.TabIgnParameters.Controls.Add(Me.Label88)
    Me.TabIgnParameters.Controls.Add(Me.ShiftKillTime)
    Me.TabIgnParameters.Controls.Add(Me.Label87)
    Me.TabIgnParameters.Controls.Add(Me.ShiftLight)
    Me.TabIgnParameters.Controls.Add(Me.Label86)
    Me.TabIgnParameters.Controls.Add(Me.IgnitionMap)
    Me.TabIgnParameters.Controls.Add(Me.Label85)
    Me.TabIgnParameters.Controls.Add(Me.PulsesPerRev)
    Me.TabIgnParameters.Controls.Add(Me.Label84)
    Me.TabIgnParameters.Controls.Add(Me.DelayComp)
    Me.TabIgnParameters.Controls.Add(Me.Label83)
    Me.TabIgnParameters.Controls.Add(Me.RevLimit)
    Me.TabIgnParameters.Controls.Add(Me.Label82)
    Me.TabIgnParameters.Controls.Add(Me.StaticAngle)
    Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap2)
    Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap1)
    Me.TabIgnParameters.Location = New System.Drawing.Point(4, 22)
    Me.TabIgnParameters.Name = "TabIgnParameters"
    Me.TabIgnParameters.Padding = New System.Windows.Forms.Padding(3)
    Me.TabIgnParameters.Size = New System.Drawing.Size(722, 557)
    Me.TabIgnParameters.TabIndex = 0
    Me.TabIgnParameters.Text = "Ignition Parameters"
    Me.TabIgnParameters.UseVisualStyleBackColor = True
    '
    'Label89
    '
    Me.Label89.AutoSize = True
    Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label89.Location = New System.Drawing.Point(77, 315)
    Me.Label89.Name = "Label89"
    Me.Label89.Size = New System.Drawing.Size(74, 13)
    Me.Label89.TabIndex = 150
    Me.Label89.Text = "Advance [°]"
    '
    'Advance
    '
    Me.Advance.DecimalPlaces = 1
    Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.Advance.Location = New System.Drawing.Point(16, 313)
    Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
    Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
    Me.Advance.Name = "Advance"
    Me.Advance.Size = New System.Drawing.Size(55, 20)
    Me.Advance.TabIndex = 149
    Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'IgnMapSwitch
    '
    Me.IgnMapSwitch.AutoSize = True
    Me.IgnMapSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.IgnMapSwitch.Location = New System.Drawing.Point(504, 290)
    Me.IgnMapSwitch.Name = "IgnMapSwitch"
    Me.IgnMapSwitch.Size = New System.Drawing.Size(138, 17)
    Me.IgnMapSwitch.TabIndex = 148
    Me.IgnMapSwitch.Text = "Ignition Map Switch"
    Me.IgnMapSwitch.UseVisualStyleBackColor = True
    '
    'Label88
    '
    Me.Label88.AutoSize = True
    Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label88.Location = New System.Drawing.Point(321, 341)
    Me.Label88.Name = "Label88"
    Me.Label88.Size = New System.Drawing.Size(112, 13)
    Me.Label88.TabIndex = 147
    Me.Label88.Text = "Shift Kill Time [ms]"
    '
    'ShiftKillTime
    '
    Me.ShiftKillTime.Increment = New Decimal(New Integer() {10, 0, 0, 0})
    Me.ShiftKillTime.Location = New System.Drawing.Point(260, 339)
    Me.ShiftKillTime.Name = "ShiftKillTime"
    Me.ShiftKillTime.Size = New System.Drawing.Size(55, 20)
    Me.ShiftKillTime.TabIndex = 146
    Me.ShiftKillTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ShiftKillTime.Value = New Decimal(New Integer() {60, 0, 0, 0})
    '
    'Label87
    '
    Me.Label87.AutoSize = True
    Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label87.Location = New System.Drawing.Point(321, 315)
    Me.Label87.Name = "Label87"
    Me.Label87.Size = New System.Drawing.Size(97, 13)
    Me.Label87.TabIndex = 145
    Me.Label87.Text = "Shift Light [rpm]"
    '
    'ShiftLight
    '
    Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
    Me.ShiftLight.Location = New System.Drawing.Point(260, 313)
    Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
    Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
    Me.ShiftLight.Name = "ShiftLight"
    Me.ShiftLight.Size = New System.Drawing.Size(55, 20)
    Me.ShiftLight.TabIndex = 144
    Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.ShiftLight.Value = New Decimal(New Integer() {12000, 0, 0, 0})
    '
    'Label86
    '
    Me.Label86.AutoSize = True
    Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label86.Location = New System.Drawing.Point(565, 315)
    Me.Label86.Name = "Label86"
    Me.Label86.Size = New System.Drawing.Size(117, 13)
    Me.Label86.TabIndex = 143
    Me.Label86.Text = "Select Ignition Map"
    '
    'IgnitionMap
    '
    Me.IgnitionMap.Location = New System.Drawing.Point(504, 313)
    Me.IgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
    Me.IgnitionMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.IgnitionMap.Name = "IgnitionMap"
    Me.IgnitionMap.Size = New System.Drawing.Size(55, 20)
    Me.IgnitionMap.TabIndex = 142
    Me.IgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.IgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'Label85
    '
    Me.Label85.AutoSize = True
    Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label85.Location = New System.Drawing.Point(77, 367)
    Me.Label85.Name = "Label85"
    Me.Label85.Size = New System.Drawing.Size(93, 13)
    Me.Label85.TabIndex = 141
    Me.Label85.Text = "Pulses per Rev"
    '
    'PulsesPerRev
    '
    Me.PulsesPerRev.Location = New System.Drawing.Point(16, 365)
    Me.PulsesPerRev.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    Me.PulsesPerRev.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.PulsesPerRev.Name = "PulsesPerRev"
    Me.PulsesPerRev.Size = New System.Drawing.Size(55, 20)
    Me.PulsesPerRev.TabIndex = 140
    Me.PulsesPerRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.PulsesPerRev.Value = New Decimal(New Integer() {2, 0, 0, 0})
    '
    'Label84
    '
    Me.Label84.AutoSize = True
    Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label84.Location = New System.Drawing.Point(77, 339)
    Me.Label84.Name = "Label84"
    Me.Label84.Size = New System.Drawing.Size(147, 13)
    Me.Label84.TabIndex = 139
    Me.Label84.Text = "Delay Compensation [us]"
    '
    'DelayComp
    '
    Me.DelayComp.Increment = New Decimal(New Integer() {10, 0, 0, 0})
    Me.DelayComp.Location = New System.Drawing.Point(16, 339)
    Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
    Me.DelayComp.Name = "DelayComp"
    Me.DelayComp.Size = New System.Drawing.Size(55, 20)
    Me.DelayComp.TabIndex = 138
    Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.DelayComp.Value = New Decimal(New Integer() {30, 0, 0, 0})
    '
    'Label83
    '
    Me.Label83.AutoSize = True
    Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label83.Location = New System.Drawing.Point(321, 289)
    Me.Label83.Name = "Label83"
    Me.Label83.Size = New System.Drawing.Size(92, 13)
    Me.Label83.TabIndex = 137
    Me.Label83.Text = "Rev Limit [rpm]"
    '
    'RevLimit
    '
    Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
    Me.RevLimit.Location = New System.Drawing.Point(260, 287)
    Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
    Me.RevLimit.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
    Me.RevLimit.Name = "RevLimit"
    Me.RevLimit.Size = New System.Drawing.Size(55, 20)
    Me.RevLimit.TabIndex = 136
    Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.RevLimit.Value = New Decimal(New Integer() {13000, 0, 0, 0})
    '
    'Label82
    '
    Me.Label82.AutoSize = True
    Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label82.Location = New System.Drawing.Point(77, 289)
    Me.Label82.Name = "Label82"
    Me.Label82.Size = New System.Drawing.Size(93, 13)
    Me.Label82.TabIndex = 136
    Me.Label82.Text = "Static Angle [°]"
    '
    'StaticAngle
    '
    Me.StaticAngle.DecimalPlaces = 1
    Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.StaticAngle.Location = New System.Drawing.Point(16, 287)
    Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
    Me.StaticAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.StaticAngle.Name = "StaticAngle"
    Me.StaticAngle.Size = New System.Drawing.Size(55, 20)
    Me.StaticAngle.TabIndex = 136
    Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.StaticAngle.Value = New Decimal(New Integer() {34, 0, 0, 0})
    '
    'GroupBox_IgnMap2
    '
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label94)
    Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonMinusIgn2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonPlusIgn2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint10Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint9Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint8Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint7Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint6Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label29)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint5Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint4Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint3Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint2Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint1Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.NrIgnPoints2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label27)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint6Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label28)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint1Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint2Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint3Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint4Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint5Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label30)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint7Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label31)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint8Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label32)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint9Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label33)
    Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint10Map2)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label34)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label35)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label36)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label37)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label38)
    Me.GroupBox_IgnMap2.Controls.Add(Me.Label39)
    Me.GroupBox_IgnMap2.Location = New System.Drawing.Point(6, 132)
    Me.GroupBox_IgnMap2.Name = "GroupBox_IgnMap2"
    Me.GroupBox_IgnMap2.Size = New System.Drawing.Size(670, 120)
    Me.GroupBox_IgnMap2.TabIndex = 48
    Me.GroupBox_IgnMap2.TabStop = False
    Me.GroupBox_IgnMap2.Text = "Ignition Map #2"
    '
    'Label94
    '
    Me.Label94.AutoSize = True
    Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.Label94.Location = New System.Drawing.Point(245, 24)
    Me.Label94.Name = "Label94"
    Me.Label94.Size = New System.Drawing.Size(28, 13)
    Me.Label94.TabIndex = 239
    Me.Label94.Text = "deg"
    '
    'ButtonMinusIgn2
    '
    Me.ButtonMinusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.ButtonMinusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ButtonMinusIgn2.Location = New System.Drawing.Point(219, 22)
    Me.ButtonMinusIgn2.Name = "ButtonMinusIgn2"
    Me.ButtonMinusIgn2.Size = New System.Drawing.Size(20, 20)
    Me.ButtonMinusIgn2.TabIndex = 238
    Me.ButtonMinusIgn2.Text = "-"
    Me.ButtonMinusIgn2.UseVisualStyleBackColor = True
    '
    'ButtonPlusIgn2
    '
    Me.ButtonPlusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.ButtonPlusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ButtonPlusIgn2.Location = New System.Drawing.Point(193, 22)
    Me.ButtonPlusIgn2.Name = "ButtonPlusIgn2"
    Me.ButtonPlusIgn2.Size = New System.Drawing.Size(20, 20)
    Me.ButtonPlusIgn2.TabIndex = 237
    Me.ButtonPlusIgn2.Text = "+"
    Me.ButtonPlusIgn2.UseVisualStyleBackColor = True
    '
    'IgnAnglePoint10Map2
    '
    Me.IgnAnglePoint10Map2.DecimalPlaces = 1
    Me.IgnAnglePoint10Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.IgnAnglePoint10Map2.Location = New System.Drawing.Point(559, 87)
    Me.IgnAnglePoint10Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
    Me.IgnAnglePoint10Map2.Name = "IgnAnglePoint10Map2"
    Me.IgnAnglePoint10Map2.Size = New System.Drawing.Size(55, 20)
    Me.IgnAnglePoint10Map2.TabIndex = 146
    Me.IgnAnglePoint10Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.IgnAnglePoint10Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
    '
    'IgnAnglePoint9Map2
    '
    Me.IgnAnglePoint9Map2.DecimalPlaces = 1
    Me.IgnAnglePoint9Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.IgnAnglePoint9Map2.Location = New System.Drawing.Point(498, 87)
    Me.IgnAnglePoint9Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
    Me.IgnAnglePoint9Map2.Name = "IgnAnglePoint9Map2"
    Me.IgnAnglePoint9Map2.Size = New System.Drawing.Size(55, 20)
    Me.IgnAnglePoint9Map2.TabIndex = 145
    Me.IgnAnglePoint9Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.IgnAnglePoint9Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
    '
    'IgnAnglePoint8Map2
    '
    Me.IgnAnglePoint8Map2.DecimalPlaces = 1
    Me.IgnAnglePoint8Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    Me.IgnAnglePoint8Map2.Location = New System.Drawing.Point(437, 87)
    Me.IgnAnglePoint8Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
    Me.IgnAnglePoint8Map2.Name = "IgnAnglePoint8Map2"
    Me.IgnAnglePoint8Map2.Size = New System.Drawing.Size(55, 20)
    Me.IgnAnglePoint8Map2.TabIndex = 144
    Me.IgnAnglePoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.IgnAnglePoint8Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
    '
    'IgnAnglePoint7Map2
    '
    Me.IgnAnglePoint7Map2.DecimalPlaces = 1
    Me.IgnAnglePoint7Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    InitializeIgnMaps()
    InitializePvTab()
    InitializePvMaps()
    InitializeStatusAndForm()
  End Sub
End Class
