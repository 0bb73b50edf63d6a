<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_Renamed
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents end_Renamed As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents file As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents length1 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents are As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mvolume As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mmass As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents energy As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents TEMP As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents velocity As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MELE As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MSPLIT As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents convert As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents msin As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents hoursepower As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents are1 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents cal As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mpriv As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents fm200 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents co2 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mpipe As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mfire As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mchart As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents ameer As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents BOI As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents gas As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents wat As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents capacity As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents losses As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents water As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mplumming As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mswim As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents XDS As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mhva As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents dia As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents fgauge As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ch As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mfan As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mhvact As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mhvac As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents condit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mlig As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents vele As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SITEM As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents han As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ri As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents momar As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents st2 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mhelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents Label2 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main_Renamed))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.file = New System.Windows.Forms.ToolStripMenuItem
        Me.end_Renamed = New System.Windows.Forms.ToolStripMenuItem
        Me.convert = New System.Windows.Forms.ToolStripMenuItem
        Me.length1 = New System.Windows.Forms.ToolStripMenuItem
        Me.are = New System.Windows.Forms.ToolStripMenuItem
        Me.mvolume = New System.Windows.Forms.ToolStripMenuItem
        Me.mmass = New System.Windows.Forms.ToolStripMenuItem
        Me.energy = New System.Windows.Forms.ToolStripMenuItem
        Me.TEMP = New System.Windows.Forms.ToolStripMenuItem
        Me.velocity = New System.Windows.Forms.ToolStripMenuItem
        Me.MELE = New System.Windows.Forms.ToolStripMenuItem
        Me.MSPLIT = New System.Windows.Forms.ToolStripMenuItem
        Me.cal = New System.Windows.Forms.ToolStripMenuItem
        Me.msin = New System.Windows.Forms.ToolStripMenuItem
        Me.hoursepower = New System.Windows.Forms.ToolStripMenuItem
        Me.are1 = New System.Windows.Forms.ToolStripMenuItem
        Me.datesmenu = New System.Windows.Forms.ToolStripMenuItem
        Me.han = New System.Windows.Forms.ToolStripMenuItem
        Me.mpriv = New System.Windows.Forms.ToolStripMenuItem
        Me.mfire = New System.Windows.Forms.ToolStripMenuItem
        Me.fm200 = New System.Windows.Forms.ToolStripMenuItem
        Me.co2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mpipe = New System.Windows.Forms.ToolStripMenuItem
        Me.mchart = New System.Windows.Forms.ToolStripMenuItem
        Me.ameer = New System.Windows.Forms.ToolStripMenuItem
        Me.BOI = New System.Windows.Forms.ToolStripMenuItem
        Me.gas = New System.Windows.Forms.ToolStripMenuItem
        Me.water = New System.Windows.Forms.ToolStripMenuItem
        Me.wat = New System.Windows.Forms.ToolStripMenuItem
        Me.capacity = New System.Windows.Forms.ToolStripMenuItem
        Me.losses = New System.Windows.Forms.ToolStripMenuItem
        Me.mplumming = New System.Windows.Forms.ToolStripMenuItem
        Me.mswim = New System.Windows.Forms.ToolStripMenuItem
        Me.mhvac = New System.Windows.Forms.ToolStripMenuItem
        Me.XDS = New System.Windows.Forms.ToolStripMenuItem
        Me.mhva = New System.Windows.Forms.ToolStripMenuItem
        Me.dia = New System.Windows.Forms.ToolStripMenuItem
        Me.fgauge = New System.Windows.Forms.ToolStripMenuItem
        Me.ch = New System.Windows.Forms.ToolStripMenuItem
        Me.mfan = New System.Windows.Forms.ToolStripMenuItem
        Me.mhvact = New System.Windows.Forms.ToolStripMenuItem
        Me.CooliongTowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.vele = New System.Windows.Forms.ToolStripMenuItem
        Me.condit = New System.Windows.Forms.ToolStripMenuItem
        Me.mlig = New System.Windows.Forms.ToolStripMenuItem
        Me.SITEM = New System.Windows.Forms.ToolStripMenuItem
        Me.RadiusEquationMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.xx = New System.Windows.Forms.ToolStripMenuItem
        Me.fiiles = New System.Windows.Forms.ToolStripMenuItem
        Me.mhelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ri = New System.Windows.Forms.ToolStripMenuItem
        Me.momar = New System.Windows.Forms.ToolStripMenuItem
        Me.st2 = New System.Windows.Forms.ToolStripMenuItem
        Me.كتابالريفيتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AUTOLISPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MAGICADToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SKETCHUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GREENBUILDINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.dec = New System.Windows.Forms.ToolStripMenuItem
        Me.evail = New System.Windows.Forms.ToolStripMenuItem
        Me.leader = New System.Windows.Forms.ToolStripMenuItem
        Me.waytolovepeoble = New System.Windows.Forms.ToolStripMenuItem
        Me.nametoalove = New System.Windows.Forms.ToolStripMenuItem
        Me.miArtOfWar = New System.Windows.Forms.ToolStripMenuItem
        Me.ALRM = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.PmpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        resources.ApplyResources(Me.MainMenu1, "MainMenu1")
        Me.MainMenu1.BackColor = System.Drawing.Color.White
        Me.MainMenu1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.file, Me.convert, Me.cal, Me.han, Me.xx, Me.mhelp, Me.ToolStripMenuItem1})
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolTip1.SetToolTip(Me.MainMenu1, resources.GetString("MainMenu1.ToolTip"))
        '
        'file
        '
        resources.ApplyResources(Me.file, "file")
        Me.file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.end_Renamed})
        Me.file.Name = "file"
        '
        'end_Renamed
        '
        resources.ApplyResources(Me.end_Renamed, "end_Renamed")
        Me.end_Renamed.Name = "end_Renamed"
        '
        'convert
        '
        resources.ApplyResources(Me.convert, "convert")
        Me.convert.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.length1, Me.are, Me.mvolume, Me.mmass, Me.energy, Me.TEMP, Me.velocity, Me.MELE, Me.MSPLIT})
        Me.convert.Name = "convert"
        '
        'length1
        '
        resources.ApplyResources(Me.length1, "length1")
        Me.length1.Name = "length1"
        '
        'are
        '
        resources.ApplyResources(Me.are, "are")
        Me.are.Name = "are"
        '
        'mvolume
        '
        resources.ApplyResources(Me.mvolume, "mvolume")
        Me.mvolume.Name = "mvolume"
        '
        'mmass
        '
        resources.ApplyResources(Me.mmass, "mmass")
        Me.mmass.Name = "mmass"
        '
        'energy
        '
        resources.ApplyResources(Me.energy, "energy")
        Me.energy.Name = "energy"
        '
        'TEMP
        '
        resources.ApplyResources(Me.TEMP, "TEMP")
        Me.TEMP.Name = "TEMP"
        '
        'velocity
        '
        resources.ApplyResources(Me.velocity, "velocity")
        Me.velocity.Name = "velocity"
        '
        'MELE
        '
        resources.ApplyResources(Me.MELE, "MELE")
        Me.MELE.Name = "MELE"
        '
        'MSPLIT
        '
        resources.ApplyResources(Me.MSPLIT, "MSPLIT")
        Me.MSPLIT.Name = "MSPLIT"
        '
        'cal
        '
        resources.ApplyResources(Me.cal, "cal")
        Me.cal.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msin, Me.hoursepower, Me.are1, Me.datesmenu})
        Me.cal.Name = "cal"
        '
        'msin
        '
        resources.ApplyResources(Me.msin, "msin")
        Me.msin.Name = "msin"
        '
        'hoursepower
        '
        resources.ApplyResources(Me.hoursepower, "hoursepower")
        Me.hoursepower.Name = "hoursepower"
        '
        'are1
        '
        resources.ApplyResources(Me.are1, "are1")
        Me.are1.Name = "are1"
        '
        'datesmenu
        '
        resources.ApplyResources(Me.datesmenu, "datesmenu")
        Me.datesmenu.Name = "datesmenu"
        '
        'han
        '
        resources.ApplyResources(Me.han, "han")
        Me.han.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mpriv, Me.mfire, Me.mchart, Me.ameer, Me.BOI, Me.gas, Me.water, Me.mplumming, Me.mswim, Me.mhvac, Me.TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem, Me.vele, Me.SITEM, Me.RadiusEquationMenuItem, Me.PmpToolStripMenuItem})
        Me.han.Name = "han"
        '
        'mpriv
        '
        resources.ApplyResources(Me.mpriv, "mpriv")
        Me.mpriv.Name = "mpriv"
        '
        'mfire
        '
        resources.ApplyResources(Me.mfire, "mfire")
        Me.mfire.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fm200, Me.co2, Me.mpipe})
        Me.mfire.Name = "mfire"
        '
        'fm200
        '
        resources.ApplyResources(Me.fm200, "fm200")
        Me.fm200.Name = "fm200"
        '
        'co2
        '
        resources.ApplyResources(Me.co2, "co2")
        Me.co2.Name = "co2"
        '
        'mpipe
        '
        resources.ApplyResources(Me.mpipe, "mpipe")
        Me.mpipe.Name = "mpipe"
        '
        'mchart
        '
        resources.ApplyResources(Me.mchart, "mchart")
        Me.mchart.Name = "mchart"
        '
        'ameer
        '
        resources.ApplyResources(Me.ameer, "ameer")
        Me.ameer.Name = "ameer"
        '
        'BOI
        '
        resources.ApplyResources(Me.BOI, "BOI")
        Me.BOI.Name = "BOI"
        '
        'gas
        '
        resources.ApplyResources(Me.gas, "gas")
        Me.gas.Name = "gas"
        '
        'water
        '
        resources.ApplyResources(Me.water, "water")
        Me.water.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.wat, Me.capacity, Me.losses})
        Me.water.Name = "water"
        '
        'wat
        '
        resources.ApplyResources(Me.wat, "wat")
        Me.wat.Name = "wat"
        '
        'capacity
        '
        resources.ApplyResources(Me.capacity, "capacity")
        Me.capacity.Name = "capacity"
        '
        'losses
        '
        resources.ApplyResources(Me.losses, "losses")
        Me.losses.Name = "losses"
        '
        'mplumming
        '
        resources.ApplyResources(Me.mplumming, "mplumming")
        Me.mplumming.Name = "mplumming"
        '
        'mswim
        '
        resources.ApplyResources(Me.mswim, "mswim")
        Me.mswim.Name = "mswim"
        '
        'mhvac
        '
        resources.ApplyResources(Me.mhvac, "mhvac")
        Me.mhvac.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XDS, Me.mhva, Me.dia, Me.fgauge, Me.ch, Me.mfan, Me.mhvact, Me.CooliongTowerToolStripMenuItem})
        Me.mhvac.Name = "mhvac"
        '
        'XDS
        '
        resources.ApplyResources(Me.XDS, "XDS")
        Me.XDS.Name = "XDS"
        '
        'mhva
        '
        resources.ApplyResources(Me.mhva, "mhva")
        Me.mhva.Name = "mhva"
        '
        'dia
        '
        resources.ApplyResources(Me.dia, "dia")
        Me.dia.Name = "dia"
        '
        'fgauge
        '
        resources.ApplyResources(Me.fgauge, "fgauge")
        Me.fgauge.Name = "fgauge"
        '
        'ch
        '
        resources.ApplyResources(Me.ch, "ch")
        Me.ch.Name = "ch"
        '
        'mfan
        '
        resources.ApplyResources(Me.mfan, "mfan")
        Me.mfan.Name = "mfan"
        '
        'mhvact
        '
        resources.ApplyResources(Me.mhvact, "mhvact")
        Me.mhvact.Name = "mhvact"
        '
        'CooliongTowerToolStripMenuItem
        '
        resources.ApplyResources(Me.CooliongTowerToolStripMenuItem, "CooliongTowerToolStripMenuItem")
        Me.CooliongTowerToolStripMenuItem.Name = "CooliongTowerToolStripMenuItem"
        '
        'TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem
        '
        resources.ApplyResources(Me.TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem, "TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem")
        Me.TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem.Name = "TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem"
        '
        'vele
        '
        resources.ApplyResources(Me.vele, "vele")
        Me.vele.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.condit, Me.mlig})
        Me.vele.Name = "vele"
        '
        'condit
        '
        resources.ApplyResources(Me.condit, "condit")
        Me.condit.Name = "condit"
        '
        'mlig
        '
        resources.ApplyResources(Me.mlig, "mlig")
        Me.mlig.Name = "mlig"
        '
        'SITEM
        '
        resources.ApplyResources(Me.SITEM, "SITEM")
        Me.SITEM.Name = "SITEM"
        '
        'RadiusEquationMenuItem
        '
        resources.ApplyResources(Me.RadiusEquationMenuItem, "re")
        Me.RadiusEquationMenuItem.Name = "re"
        '
        'xx
        '
        resources.ApplyResources(Me.xx, "xx")
        Me.xx.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fiiles})
        Me.xx.Name = "xx"
        '
        'fiiles
        '
        resources.ApplyResources(Me.fiiles, "fiiles")
        Me.fiiles.Name = "fiiles"
        '
        'mhelp
        '
        resources.ApplyResources(Me.mhelp, "mhelp")
        Me.mhelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ri, Me.momar, Me.st2, Me.ALRM})
        Me.mhelp.Name = "mhelp"
        '
        'ri
        '
        resources.ApplyResources(Me.ri, "ri")
        Me.ri.Name = "ri"
        '
        'momar
        '
        resources.ApplyResources(Me.momar, "momar")
        Me.momar.Name = "momar"
        '
        'st2
        '
        resources.ApplyResources(Me.st2, "st2")
        Me.st2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.كتابالريفيتToolStripMenuItem, Me.AUTOLISPToolStripMenuItem, Me.MAGICADToolStripMenuItem, Me.SKETCHUPToolStripMenuItem, Me.BIMToolStripMenuItem, Me.GREENBUILDINGToolStripMenuItem, Me.dec, Me.evail, Me.leader, Me.waytolovepeoble, Me.nametoalove, Me.miArtOfWar})
        Me.st2.Name = "st2"
        '
        'كتابالريفيتToolStripMenuItem
        '
        resources.ApplyResources(Me.كتابالريفيتToolStripMenuItem, "كتابالريفيتToolStripMenuItem")
        Me.كتابالريفيتToolStripMenuItem.Name = "كتابالريفيتToolStripMenuItem"
        '
        'AUTOLISPToolStripMenuItem
        '
        resources.ApplyResources(Me.AUTOLISPToolStripMenuItem, "AUTOLISPToolStripMenuItem")
        Me.AUTOLISPToolStripMenuItem.Name = "AUTOLISPToolStripMenuItem"
        '
        'MAGICADToolStripMenuItem
        '
        resources.ApplyResources(Me.MAGICADToolStripMenuItem, "MAGICADToolStripMenuItem")
        Me.MAGICADToolStripMenuItem.Name = "MAGICADToolStripMenuItem"
        '
        'SKETCHUPToolStripMenuItem
        '
        resources.ApplyResources(Me.SKETCHUPToolStripMenuItem, "SKETCHUPToolStripMenuItem")
        Me.SKETCHUPToolStripMenuItem.Name = "SKETCHUPToolStripMenuItem"
        '
        'BIMToolStripMenuItem
        '
        resources.ApplyResources(Me.BIMToolStripMenuItem, "BIMToolStripMenuItem")
        Me.BIMToolStripMenuItem.Name = "BIMToolStripMenuItem"
        '
        'GREENBUILDINGToolStripMenuItem
        '
        resources.ApplyResources(Me.GREENBUILDINGToolStripMenuItem, "GREENBUILDINGToolStripMenuItem")
        Me.GREENBUILDINGToolStripMenuItem.Name = "GREENBUILDINGToolStripMenuItem"
        '
        'dec
        '
        resources.ApplyResources(Me.dec, "dec")
        Me.dec.Name = "dec"
        '
        'evail
        '
        resources.ApplyResources(Me.evail, "evail")
        Me.evail.Name = "evail"
        '
        'leader
        '
        resources.ApplyResources(Me.leader, "leader")
        Me.leader.Name = "leader"
        '
        'waytolovepeoble
        '
        resources.ApplyResources(Me.waytolovepeoble, "waytolovepeoble")
        Me.waytolovepeoble.Name = "waytolovepeoble"
        '
        'nametoalove
        '
        resources.ApplyResources(Me.nametoalove, "nametoalove")
        Me.nametoalove.Name = "nametoalove"
        '
        'miArtOfWar
        '
        resources.ApplyResources(Me.miArtOfWar, "miArtOfWar")
        Me.miArtOfWar.Name = "miArtOfWar"
        '
        'ALRM
        '
        resources.ApplyResources(Me.ALRM, "ALRM")
        Me.ALRM.Name = "ALRM"
        '
        'ToolStripMenuItem1
        '
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'PmpToolStripMenuItem
        '
        resources.ApplyResources(Me.PmpToolStripMenuItem, "PmpToolStripMenuItem")
        Me.PmpToolStripMenuItem.Name = "PmpToolStripMenuItem"
        '
        'main_Renamed
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.handasa1
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main_Renamed"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents كتابالريفيتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AUTOLISPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAGICADToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SKETCHUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GREENBUILDINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CooliongTowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents evail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents leader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents waytolovepeoble As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents nametoalove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents miArtOfWar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents RadiusEquationMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents datesmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fiiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALRM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PmpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
End Class
