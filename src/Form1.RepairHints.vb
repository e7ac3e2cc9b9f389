Partial Public Class Form1

#Region "IPhone4 mic"
    ''' <summary>
    ''' Every handler in this file ignores sender and e, so a given menu item always shows the same
    ''' picture, whether it is chosen with the mouse or the keyboard.
    ''' </summary>
    Private Sub IPhone4MicToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4MicToolStripMenuItem.Click
        ' My.Resources members are strongly typed. Renaming or removing this resource makes this
        ' line fail to compile rather than show a blank picture, and the same applies to every
        ' handler below.
        PictureBox10.Image = My.Resources.iPhone4_Mic
    End Sub
#End Region
#Region "IPhone4 no buzzer"
    Private Sub IPhone4NoBuzzerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4NoBuzzerToolStripMenuItem.Click
        ' Assigning Image makes PictureBox10 repaint with the new picture. Whatever any other menu
        ' item put there before is replaced, because the box holds one image at a time.
        PictureBox10.Image = My.Resources.iPhone4_no_buzzer
    End Sub
#End Region
#Region "IPhone4 Shorted"
    Private Sub IPhone4ShortedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4ShortedToolStripMenuItem.Click
        ' The three shorted entries all write to the same box, so only the one chosen last stays
        ' visible. To compare them, select them one after another.
        PictureBox10.Image = My.Resources.iphone4_shorted
    End Sub
#End Region
#Region "iPhone 4 shorted 1"
    Private Sub IPhone4Shorted1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4Shorted1ToolStripMenuItem.Click
        ' The compiler ignores case in identifiers, so iphone4_shorted and iPhone4_shorted1 are
        ' told apart only by the trailing 1, not by the capital P.
        PictureBox10.Image = My.Resources.iPhone4_shorted1
    End Sub
#End Region
#Region "iPhone 4 shorted 2"
    Private Sub IPhone4Shorted2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4Shorted2ToolStripMenuItem.Click
        ' The all-lowercase iphone4_shorted2 is matched the same way. A resource renamed with
        ' different capitals but the same letters would still match this line.
        PictureBox10.Image = My.Resources.iphone4_shorted2
    End Sub
#End Region
#Region "IPhone4 USB IC"
    Private Sub IPhone4USBICToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4USBICToolStripMenuItem.Click
        ' Each read of a My.Resources image property fetches the picture from the resource manager
        ' again. Choosing this item twice therefore loads the picture twice rather than reusing
        ' the one already on screen.
        PictureBox10.Image = My.Resources.iPhone4_USB_IC
    End Sub
#End Region
#Region "iPhone4 usb or charging problem"
    Private Sub IPhone4USBOrChargingProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4USBOrChargingProblemToolStripMenuItem.Click
        ' Nothing checks whether this picture is already displayed. Choosing the item a second
        ' time simply assigns it again, and the box repaints.
        PictureBox10.Image = My.Resources.iPhone4_USB_or_Charging_problem
    End Sub
#End Region
#Region "iPhone4 wifi problem"
    Private Sub IPhone4WIFIProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IPhone4WIFIProblemToolStripMenuItem.Click
        ' The capitals in WIFI in the menu item name and the lowercase wifi in the resource name
        ' are unrelated. Only the resource property decides which picture appears.
        PictureBox10.Image = My.Resources.iPhone4_wifi_problem
    End Sub
#End Region
#Region "3gs no display"
    Private Sub GsNoDisplayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsNoDisplayToolStripMenuItem.Click
        ' The first underscore is there because the name begins with a digit. The second is part
        ' of the resource name itself, so the reference must keep both.
        PictureBox10.Image = My.Resources._3gs__nodisplay
    End Sub
#End Region
#Region "3Gs_antenna"
    Private Sub GsAntennaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsAntennaToolStripMenuItem.Click
        ' Most handlers whose names start with Gs show resources beginning _3gs or _3Gs, and most
        ' starting with G alone show _3g or _3G ones. A few in each group use names that put the
        ' model at the end or leave it out.
        PictureBox10.Image = My.Resources._3Gs_antenna
    End Sub
#End Region
#Region "3gs Camera problem"
    Private Sub GsCameraProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsCameraProblemToolStripMenuItem.Click
        ' Problem and solution are separate items with separate resources. Both write to
        ' PictureBox10, so choosing the solution after the problem replaces the problem picture.
        PictureBox10.Image = My.Resources._3gs_camera_problem
    End Sub
#End Region
#Region "3gs camera solution"
    Private Sub GsCameraSolutionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsCameraSolutionToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3gs_camerasolution
    End Sub
#End Region
#Region "3gs display problem"
    Private Sub GsDisplayProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsDisplayProblemToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3gs_display_problem
    End Sub
#End Region
#Region "3gs earpiece"
    Private Sub GsEarpieceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsEarpieceToolStripMenuItem.Click
        ' _3gs_earpiece here and _3g_earpiece in the 3G group differ only by the s, and case does
        ' not count. Losing that one letter would show the other model's picture.
        PictureBox10.Image = My.Resources._3gs_earpiece
    End Sub
#End Region
#Region "3gs mb 1"
    ''' <summary>
    ''' Each handler is bound with Handles. The named menu item must exist as a
    ''' WithEvents field on this form, and renaming it in the designer means renaming it in this
    ''' clause too.
    ''' </summary>
    Private Sub GsMotherboardDiagram1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsMotherboardDiagram1ToolStripMenuItem.Click
        ' This resource starts _3Gs with a capital G while neighbouring entries use _3gs. The
        ' compiler accepts either, so the capitals here need not match the resource list.
        PictureBox10.Image = My.Resources._3Gs_motherboard_diagram
    End Sub
#End Region
#Region "3gs mb diagram 2"
    Private Sub GsMotherboardDiagram2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsMotherboardDiagram2ToolStripMenuItem.Click
        ' The two motherboard items differ only by the trailing 2 on the resource name. To swap
        ' which item shows which diagram, swap these two names.
        PictureBox10.Image = My.Resources._3Gs_motherboard_diagram2
    End Sub
#End Region
#Region "3gs repair error 9 6"
    Private Sub GsRepairError96ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsRepairError96ToolStripMenuItem.Click
        ' Region headings use spaces where the property uses underscores, so search the resources
        ' by the property name rather than the heading text.
        PictureBox10.Image = My.Resources._3Gs_repair_error_9_6
    End Sub
#End Region
#Region "3gs backlight"
    Private Sub GsBacklightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsBacklightToolStripMenuItem.Click
        ' This name puts the model last, so a search for resources beginning with _3gs does not
        ' list it with the other 3gs pictures.
        PictureBox10.Image = My.Resources.Back_light_iphone_3gs
    End Sub
#End Region
#Region "3gs light"
    Private Sub GsLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsLightToolStripMenuItem.Click
        ' light_3gs and the _3Gs_light_coil picture shown by the LightsCOIL item are different
        ' resources, though both are displayed in PictureBox10.
        PictureBox10.Image = My.Resources.light_3gs
    End Sub
#End Region
#Region "3gs switch"
    Private Sub GsSwitchToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsSwitchToolStripMenuItem.Click
        ' This item shows switch_3gs and the switch 2 item below shows switchj. The two names
        ' share nothing but the word switch.
        PictureBox10.Image = My.Resources.switch_3gs
    End Sub
#End Region
#Region "3gs switch 2"
    Private Sub GsSwitch2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GsSwitch2ToolStripMenuItem.Click
        ' The resource name here does not follow the menu text. To replace this picture, find the
        ' resource by this exact property name.
        PictureBox10.Image = My.Resources.switchj
    End Sub
#End Region
#Region "3G charging problem"
    Private Sub GChargingProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GChargingProblemToolStripMenuItem.Click
        ' The charging pair differs only by the trailing 1. _3g_Charging_Problem and
        ' _3g_Charging_Problem1 are separate resources, and each has its own menu item.
        PictureBox10.Image = My.Resources._3g_Charging_Problem
    End Sub
#End Region
#Region "3G charging problem 1"
    Private Sub GChargingProblem1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GChargingProblem1ToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3g_Charging_Problem1
    End Sub
#End Region
#Region "3G earpiece"
    Private Sub GEarpieceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GEarpieceToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3g_earpiece
    End Sub
#End Region
#Region "3G home button problem"
    Private Sub GHomeButtonProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GHomeButtonProblemToolStripMenuItem.Click
        ' _3G_Home_button_Problem and _3g_home_button_problem1 differ in case and by the trailing
        ' 1. To the compiler, only the 1 keeps them apart.
        PictureBox10.Image = My.Resources._3G_Home_button_Problem
    End Sub
#End Region
#Region "3G home button problem 1"
    Private Sub GHomeButtonProblem1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GHomeButtonProblem1ToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3g_home_button_problem1
    End Sub
#End Region
#Region "3G home button ways"
    Private Sub GHomeButtonWaysToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GHomeButtonWaysToolStripMenuItem.Click
        ' _3G_HomeButtonWays has no underscores between its words, unlike the other home button
        ' entries, so a search for home_button does not find it.
        PictureBox10.Image = My.Resources._3G_HomeButtonWays
    End Sub
#End Region
#Region "3G logic diagram"
    Private Sub GLogicDiagramToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GLogicDiagramToolStripMenuItem.Click
        ' _3G_logic_diagram is a separate resource from the two 3G motherboard diagram resources
        ' below. Each of the three has its own item.
        PictureBox10.Image = My.Resources._3G_logic_diagram
    End Sub
#End Region
#Region "3g motherboard diagram"
    Private Sub GMotherboardDiagram1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GMotherboardDiagram1ToolStripMenuItem.Click
        ' This is the 3G picture. The 3gs item uses _3Gs_motherboard_diagram, and because case is
        ' ignored, the single s is all that separates the two.
        PictureBox10.Image = My.Resources._3G_Motherboard_diagram
    End Sub
#End Region
#Region "3g_Motherboard_Diagram2"
    Private Sub GMotherboardDiagram2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GMotherboardDiagram2ToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3G_Motherboard_diagram2
    End Sub
#End Region
#Region "3G Signal drops"
    Private Sub GSignalDropsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GSignalDropsToolStripMenuItem.Click
        ' Signal drops and weak signal are two items with two pictures. Whichever is chosen last
        ' stays in PictureBox10.
        PictureBox10.Image = My.Resources._3G_signal_drops
    End Sub
#End Region
#Region "3g sim problem"
    Private Sub GSimProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GSimProblemToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3g_sim_problem
    End Sub
#End Region
#Region "3g weak signal"
    Private Sub GWeakSignalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GWeakSignalToolStripMenuItem.Click
        PictureBox10.Image = My.Resources._3g_weak_signal
    End Sub
#End Region
#Region "3G sim jumper"
    Private Sub GSimJumperToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GSimJumperToolStripMenuItem.Click
        ' As with the switch 2 entry, the resource name differs from the menu item name. Search
        ' the resources by the property name.
        PictureBox10.Image = My.Resources.jumpersimiphone3g
    End Sub
#End Region
#Region "3G light sencor connector"
    Private Sub GLightSencorConnectorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GLightSencorConnectorToolStripMenuItem.Click
        ' The spelling sencor appears in both the menu item name and the resource property, and it
        ' must be kept as written in both places for this line to compile.
        PictureBox10.Image = My.Resources.light_sencor_connector_3g
    End Sub
#End Region
#Region "3g light solution"
    Private Sub GLightSolutionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GLightSolutionToolStripMenuItem.Click
        ' The trailing underscore is part of the resource property name, so it must stay when the
        ' resource is renamed or referenced elsewhere.
        PictureBox10.Image = My.Resources.This_is_iPhone_3G_Light_Solution_
    End Sub
#End Region
#Region "I PAD 2"
#Region "Mic problem"
    Private Sub Ipad2MicProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipad2MicProblemToolStripMenuItem.Click
        ' The iPad 2 and iPod regions also write to PictureBox10, the same box as the iPhone
        ' items. Any device's picture therefore replaces any other's.
        PictureBox10.Image = My.Resources.ipad2_mic_problem
    End Sub
#End Region
#Region "No light"
    Private Sub Ipad2NoLightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipad2NoLightToolStripMenuItem.Click
        PictureBox10.Image = My.Resources.ipad2_no_light
    End Sub
#End Region
#End Region
#Region "I Pod Touch 4.Gen"
#Region "iPod 4 Scrumble Display"
    Private Sub Ipod4ScrumbleDisplayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipod4ScrumbleDisplayToolStripMenuItem.Click
        ' The double underscore after iPod4 is part of the property name and must be kept when
        ' this resource is referenced.
        PictureBox10.Image = My.Resources.iPod4__scrumble_display
    End Sub
#End Region
#Region "iPod 4 charging problem"
    Private Sub Ipod4ChargingProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipod4ChargingProblemToolStripMenuItem.Click
        ' ipod4_charging_problem is a separate resource from the ipod41 to ipod423 step diagrams,
        ' which the step buttons show in PictureBox4 rather than in this box.
        PictureBox10.Image = My.Resources.ipod4_charging_problem
    End Sub
#End Region
#Region "iPod 4 Sounds Problem"
    Private Sub Ipod4SoundsProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipod4SoundsProblemToolStripMenuItem.Click
        ' iPod4_Sounds_Problem uses capitals where ipod4_charging_problem does not. The compiler
        ' ignores the difference, but a case-sensitive search of the resource list would not.
        PictureBox10.Image = My.Resources.iPod4_Sounds_Problem
    End Sub
#End Region
#End Region
#Region " I Pod Touch 3.Gen"
#Region "Dead ipod"
    Private Sub Ipod3DeadProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipod3DeadProblemToolStripMenuItem.Click
        ' ipod3g_dead is unrelated to the ipod31 to ipod315 step diagrams, which go to PictureBox5
        ' rather than this box.
        PictureBox10.Image = My.Resources.ipod3g_dead
    End Sub
#End Region
#Region "I pod 1g white screen"
    Private Sub Ipod1gWhiteScreenProblemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Ipod1gWhiteScreenProblemToolStripMenuItem.Click
        ' The enclosing region heading and this resource name point to different models. The
        ' resource name alone decides which picture appears.
        PictureBox10.Image = My.Resources.ipod1_white_screen_problem
    End Sub
#End Region
#End Region
#Region "Link pages"
    ''' <summary>
    ''' Unlike every other handler here, this one leaves PictureBox10 as it is and starts an
    ''' external browser process instead.
    ''' </summary>
    Private Sub Button163_Click(sender As System.Object, e As System.EventArgs) Handles Button163.Click
        ' Changing the linked site means editing only this string. It reaches the browser as a
        ' command-line argument appended after a space.
        Dim webAddress As String = "http://www.repairguides.example"
        ' Shell returns at once without waiting for the browser. MinimizedFocus starts the window
        ' minimized but gives it focus. If the program at this path cannot be found, Shell raises
        ' an exception, and with no handler here it leaves the Click event.
        Shell("c:\program files\Internet Explorer\iexplore " & webAddress, AppWinStyle.MinimizedFocus)
    End Sub
#End Region
End Class
