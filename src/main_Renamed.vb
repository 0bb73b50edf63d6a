' Serves as the program's main menu window. Each menu entry's Click handler either shows another
' form or passes a fixed web address to the operating system to open. Nothing is stored between
' clicks and no handler depends on another, so entries can be used in any order. The Handles
' clause on each method decides which control it serves, not the method's name. The Load handler
' replaces several menu captions in code, and one handler ends the whole program. Option Strict
' Off permits late binding and implicit narrowing conversions anywhere in this file.
Option Strict Off
Option Explicit On
''' <summary>
''' Every handler ignores its sender and event arguments and returns nothing. The action depends
''' only on which item raised Click, so moving an item in the menu does not change what it does.
''' </summary>
Friend Class main_Renamed
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Show opens the target without blocking, so the menu stays usable and several tools can be
	''' open at the same time. The BOI handler below shows the same form, so two menu routes lead to
	''' it.
	''' </summary>
	Public Sub ameer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ameer.Click
        boiler1.Show()
	End Sub
	''' <summary>
	''' The are and are1 handlers look alike but show different forms. Check the target before
	''' merging or renaming either one.
	''' </summary>
	Public Sub are_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles are.Click
        area.Show()
	End Sub
	Public Sub are1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles are1.Click
        ar.Show()
	End Sub
	Public Sub BOI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BOI.Click
        boiler1.Show()
	End Sub
	Public Sub capacity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles capacity.Click
        WaterTankForm.Show()
	End Sub
	Public Sub ch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ch.Click
        chilled.Show()
	End Sub
	Public Sub co2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles co2.Click
        PipeSizeForm.Show()
	End Sub
	Public Sub condit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles condit.Click
        fcor_Cable.Show()
	End Sub
	Public Sub dia_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dia.Click
        fdia.Show()
	End Sub
	''' <summary>
	''' The End statement stops the process immediately. Open forms are torn down without their
	''' FormClosing or FormClosed handlers running, so no close-time logic in any tool form gets a
	''' chance to execute.
	''' </summary>
	Public Sub end_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles end_Renamed.Click
		End
	End Sub
	Public Sub energy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles energy.Click
        EnergyConverterForm.Show()
	End Sub
	Public Sub fgauge_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fgauge.Click
        ComboHandlersForm.Show()
	End Sub
	Public Sub fm200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fm200.Click
        FM20.Show()
	End Sub
    ''' <summary>
    ''' This runs on a click on the form's own surface, not on a menu item. Process.Start with a
    ''' plain string takes the shell-execute route and launches whatever program the system links to
    ''' that address. If nothing can be launched, it throws, and this handler does not catch the
    ''' exception.
    ''' </summary>
    Private Sub main_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Click
        System.Diagnostics.Process.Start(" http://blog.example/ ")
    End Sub
    ''' <summary>
    ''' Windows Forms raises Click on the first press of a double-click and then raises DoubleClick.
    ''' A double-click on the form therefore runs both this handler and the one above, so the
    ''' address is started twice.
    ''' </summary>
    Private Sub main_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.DoubleClick
        System.Diagnostics.Process.Start(" http://blog.example/ ")
    End Sub
    ''' <summary>
    ''' The forms reached from here are opened through their class names. A form that was closed is
    ''' recreated on its next Show, so values entered earlier are not kept.
    ''' </summary>
    Public Sub gas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles gas.Click
        gas1.Show()
    End Sub
    Public Sub hoursepower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hoursepower.Click
        PowerCalculatorForm.Show()
    End Sub
    Public Sub length1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles length1.Click
        length.Show()
    End Sub
    Public Sub losses_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles losses.Click
        DarcyLossForm.Show()
    End Sub
    Public Sub mchart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mchart.Click

    End Sub
    Public Sub MELE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MELE.Click
        LightingConverterForm.Show()
    End Sub
    Public Sub mfan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mfan.Click
        FCFM.Show()
    End Sub
    Public Sub mhva_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mhva.Click
        SHH11.Show()
    End Sub
    Public Sub mhvact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mhvact.Click
        htv.Show()
    End Sub
    Public Sub mlig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mlig.Click
        vsin1.Show()
    End Sub
    Public Sub mmass_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mmass.Click
        fmass.Show()
    End Sub
    Public Sub momar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles momar.Click
        iam.Show()
    End Sub
    Public Sub mpipe_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mpipe.Click
        FIRE.Show()
    End Sub
    Public Sub mplumming_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mplumming.Click
        plumming.Show()
    End Sub
    Public Sub mpriv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mpriv.Click
        FPRIV.Show()
    End Sub
    Public Sub msin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles msin.Click
        vsin.Show()
    End Sub
    ''' <summary>
    ''' MSPLIT and mswim use different casing styles, but VB identifiers ignore case. The Handles
    ''' names only have to match the controls when case is ignored.
    ''' </summary>
    Public Sub MSPLIT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MSPLIT.Click
        FSPLIT.Show()
    End Sub
    Public Sub mswim_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mswim.Click
        swim.Show()
    End Sub
    Public Sub mvolume_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mvolume.Click
        volume.Show()
    End Sub
    Public Sub ri_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ri.Click
        shahd.Show()
    End Sub
    Public Sub SITEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SITEM.Click
        SITE_Renamed.Show()
    End Sub
    Public Sub st2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles st2.Click

    End Sub
    Public Sub TEMP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TEMP.Click
        ftemp.Show()
    End Sub
    Public Sub velocity_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles velocity.Click
        fvelocity.Show()
    End Sub
    Public Sub wat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles wat.Click
        SizeChartForm.Show()
    End Sub
    Public Sub XDS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles XDS.Click
        Form3.Show()
    End Sub
    ''' <summary>
    ''' This is the first of several items that open external pages instead of forms. Each passes a
    ''' constant string straight to Process.Start, so changing a destination means editing only that
    ''' literal.
    ''' </summary>
    Private Sub كتابالريفيتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles كتابالريفيتToolStripMenuItem.Click
        System.Diagnostics.Process.Start(" http://blog.example/2013/04/17/revitara")
    End Sub

    Private Sub AUTOLISPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUTOLISPToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://blog.example/2013/01/20/تحميل-كتاب-شرح/autolisp-3/")
    End Sub

    Private Sub MAGICADToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MAGICADToolStripMenuItem.Click
        System.Diagnostics.Process.Start(" http://files.blog.example/2013/01/magicad.pdf")
    End Sub

    Private Sub SKETCHUPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SKETCHUPToolStripMenuItem.Click
        System.Diagnostics.Process.Start("  http://files.blog.example/2013/01/sketchup.pdf")
    End Sub

    Private Sub GREENBUILDINGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GREENBUILDINGToolStripMenuItem.Click
        System.Diagnostics.Process.Start("  http://blog.example/2013/08/08/green_building/")
    End Sub

    Private Sub BIMToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIMToolStripMenuItem.Click
        System.Diagnostics.Process.Start("  http://blog.example/2013/08/08/bim_greeks/")
    End Sub

    ''' <summary>
    ''' Long generated item names like this one are what the Handles clause binds to. Renaming the
    ''' menu item in the designer requires updating this clause in the same step.
    ''' </summary>
    Private Sub TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesAndDiagramsToDetermineShortCirCuitCurrentToolStripMenuItem.Click
        ShortCircuitForm.Show()
    End Sub

    Private Sub CooliongTowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CooliongTowerToolStripMenuItem.Click
        CoolingLoadForm.Show()
    End Sub

    ''' <summary>
    ''' This method's name does not match the item it handles. The Handles clause binds it to dec,
    ''' which gets its caption in the Load handler, so the method name can change freely but the
    ''' clause must follow any rename of dec.
    ''' </summary>
    Private Sub فنالمناظرةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dec.Click
        System.Diagnostics.Process.Start("   https://blog.example/2009/05/08/dis/")
    End Sub

    Private Sub evail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles evail.Click
        System.Diagnostics.Process.Start(" https://blog.example/2011/09/09/evail/")
    End Sub

    ''' <summary>
    ''' This is part of a group of four handlers, together with the two below and the one after
    ''' them. Each is wired through Handles to a short item name (leader, waytolovepeoble,
    ''' nametoalove, miArtOfWar) whose caption is set in Load. Their method names play no part in
    ''' the wiring.
    ''' </summary>
    Private Sub القائدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leader.Click
        System.Diagnostics.Process.Start("  https://blog.example/2011/07/31/leade/")
    End Sub

    Private Sub الطريقالىمحبهالناسToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waytolovepeoble.Click
        System.Diagnostics.Process.Start("   https://blog.example/2011/07/31/waytolove-people/")
    End Sub

    Private Sub الطريقالىأنيحبكاللهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nametoalove.Click
        System.Diagnostics.Process.Start("    http://blog.example/2009/05/08/waylove/")
    End Sub

    Private Sub عونالربفيالعنايةبفنالحربToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miArtOfWar.Click
        System.Diagnostics.Process.Start("  https://blog.example/2011/09/09/aow/")
    End Sub

    ''' <summary>
    ''' RadiusEquationMenuItem gets its caption in Load rather than keeping a design-time one.
    ''' </summary>
    Private Sub RadiusEquationMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadiusEquationMenuItem.Click
        radius.Show()
    End Sub

    Private Sub MainMenu1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub

    ''' <summary>
    ''' Load runs once, before the form is first painted. The Text values assigned here replace
    ''' whatever these menu items showed at design time, so edit captions here, not only in the
    ''' designer. xx and PmpToolStripMenuItem are the items whose captions are set here and that
    ''' also have no handler earlier in the file.
    ''' </summary>
    Private Sub main_Renamed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        waytolovepeoble.Text = "الطريق الى محبة الناس"
        nametoalove.Text = "الطريق الى محبة الله"
        miArtOfWar.Text = "عون الرب في العناية بفن الحرب"
        RadiusEquationMenuItem.Text = "radius  equation"
        dec.Text = "فن المناظرة "
        evail.Text = "وسوسة الوسواس"
        leader.Text = "القائد"
        datesmenu.Text = "بين تاريخين"
        xx.Text = "ادوات مساعدة"
        fiiles.Text = "اسماء الملفات"
        ALRM.Text = "تحذير"
        PmpToolStripMenuItem.Text = "pmp"
    End Sub

    ''' <summary>
    ''' datesmenu is captioned in Load, and clicking it shows the dates form without blocking.
    ''' </summary>
    Private Sub datesmenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles datesmenu.Click
        dates.Show()
    End Sub

    ''' <summary>
    ''' Here the item is spelled fiiles and the form it opens is files. These are two separate
    ''' identifiers, so do not merge or "correct" one to the other.
    ''' </summary>
    Private Sub fiiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fiiles.Click
        files.Show()
    End Sub

    ''' <summary>
    ''' The Arabic method name is irrelevant to dispatch. ALRM, captioned in Load, is the item that
    ''' triggers this handler.
    ''' </summary>
    Private Sub تحذيرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALRM.Click
        ALARM.Show()
    End Sub

    ''' <summary>
    ''' This item's caption is also assigned in Load. Clicking it shows EvmCalculatorForm, the last
    ''' of the forms opened from this menu.
    ''' </summary>
    Private Sub PmpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PmpToolStripMenuItem.Click
        EvmCalculatorForm.Show()
    End Sub
End Class
