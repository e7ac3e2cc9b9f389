Imports System.ComponentModel
Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test builds the main form through the same startup path the program uses, walks its tab
''' pages by their captions, and checks each picture by comparing its size with the size of a named
''' resource bitmap.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Looks bitmaps up by resource name in the project's resource set inside Form1's assembly;
    ''' SizeOf reads expected sizes from it.
    ''' </summary>
    Private Shared ReadOnly Pictures As New ResourceManager("Apple_Guides.Resources", GetType(Form1).Assembly)

    ' The main form as the program's start makes it: My.Application's OnCreateMainForm.
    Private Shared Function StartForm() As Form1
        Dim appType = GetType(Form1).Assembly.GetType("Apple_Guides.My.MyApplication")
        ' Passing True allows the non-public constructor of the generated application class to be
        ' used.
        Dim app = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm sets MainForm on the application object, so it must run before the
        ' property is read back.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing), Form1)
        ' Showing the form makes its controls visible, and Button.PerformClick does nothing for a
        ' button that cannot be selected, which includes one that is not visible.
        form.Show()
        Return form
    End Function

    ' Selects each tab on the way, as a user does, and returns the last page.
    Private Shared Function OpenTab(form As Form, path As String) As TabPage
        Dim page As Control = form
        For Each name In path.Split("/"c)
            ' Single throws unless each level holds exactly one TabControl as a direct child, and
            ' the next Single throws unless exactly one tab has the exact caption.
            Dim tabs = page.Controls.OfType(Of TabControl)().Single()
            tabs.SelectedTab = tabs.TabPages.Cast(Of TabPage)().Single(Function(tab) tab.Text = name)
            page = tabs.SelectedTab
        Next
        Return CType(page, TabPage)
    End Function

    Private Shared Function SizeOf(picture As String) As Drawing.Size
        ' GetObject returns Nothing for an unknown name, so a wrong name fails here with a null
        ' reference rather than a size mismatch.
        Return CType(Pictures.GetObject(picture), Drawing.Bitmap).Size
    End Function

    <Fact>
    Public Sub MainWindowOpensWithItsTabsAndFirstPicture()
        Using form = StartForm()
            Dim tabs = form.Controls.OfType(Of TabControl)().Single()
            ' The captions are compared as a sequence, so tab order matters as well as the names.
            Assert.Equal({"TearDown", "Repair Hints", "ABOUT"}, tabs.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
            ' ComponentResourceManager reads the image stored in Form1's own resources for the
            ' designer property picMyImage.Image.
            Dim firstImage = New ComponentResourceManager(GetType(Form1)).GetObject("picMyImage.Image")
            ' Find with True searches nested containers; sizes are compared because the stored
            ' image and the displayed one are separate objects.
            Assert.Equal(firstImage.Size, CType(form.Controls.Find("picMyImage", True).Single(), PictureBox).Image.Size)
        End Using
    End Sub

    ' Each step button shows the diagram of its own number, told apart by the placeholder's size.
    <Theory>
    <InlineData("TearDown/iPhone/iPhone4s", "picMyImage", "iPhone4s", 18)>
    <InlineData("TearDown/iPhone/iPhone3Gs", "PictureBox3gs", "_3Gs", 14)>
    <InlineData("TearDown/iPhone/iPhone3G", "PictureBox2", "_3g", 23)>
    <InlineData("TearDown/iPhone/iPhone2G", "PictureBox3", "_2g", 20)>
    <InlineData("TearDown/iPod Touch/iPod Touch 4G", "PictureBox4", "ipod4", 23)>
    <InlineData("TearDown/iPod Touch/iPod Touch 3G", "PictureBox5", "ipod3", 15)>
    <InlineData("TearDown/iPod Touch/iPod Touch 2G", "PictureBox6", "ipod2", 16)>
    <InlineData("TearDown/iPod Touch/iPod Touch 1G", "PictureBox7", "ipod1", 14)>
    <InlineData("TearDown/iPad/iPad3", "PictureBox1", "_", 27)>
    <InlineData("TearDown/iPad/iPad2", "PictureBox8", "ipad2", 6)>
    <InlineData("TearDown/iPad/iPad1", "PictureBox9", "ipad1", 17)>
    Public Sub EachStepButtonShowsItsDiagram(path As String, box As String, prefix As String, steps As Integer)
        Using form = StartForm()
            Dim page = OpenTab(form, path)
            Dim picture = CType(page.Controls(box), PictureBox)
            ' OfType only sees direct children of the page, so the count excludes buttons nested
            ' in other containers.
            Dim buttons = page.Controls.OfType(Of Button)().ToList()
            Assert.Equal(steps, buttons.Count)
            For Each button In buttons
                ' All digits in the caption are joined into the number; with prefix "ipod4", a
                ' caption "Step 12" gives 12 and the resource "ipod412", and a caption with no
                ' digits makes CInt fail.
                Dim number = CInt(New String(button.Text.Where(AddressOf Char.IsDigit).ToArray()))
                button.PerformClick()
                ' Each click must replace the picture, and the new size tells the diagrams apart.
                Assert.Equal(SizeOf(prefix & number), picture.Image.Size)
            Next
        End Using
    End Sub

    ' Every item of the Repair Hints menus shows its own picture.
    <Fact>
    Public Sub EachRepairHintShowsItsPicture()
        Dim hints As New Dictionary(Of String, String) From {
            {"IPhone4A4IC", "iphone4_A4_IC"}, {"IPhone4LCDLightProblem", "iphone4_LCD_light_Problem"},
            {"IPhone4MicProblem2", "iphone4_mic_problem_2"}, {"IPhone4MicProblem", "iPhone4_mic_problem"},
            {"IPhone4Mic", "iPhone4_Mic"}, {"IPhone4NoBuzzer", "iPhone4_no_buzzer"},
            {"IPhone4Shorted", "iphone4_shorted"}, {"IPhone4Shorted1", "iPhone4_shorted1"},
            {"IPhone4Shorted2", "iphone4_shorted2"}, {"IPhone4USBIC", "iPhone4_USB_IC"},
            {"IPhone4USBOrChargingProblem", "iPhone4_USB_or_Charging_problem"}, {"IPhone4WIFIProblem", "iPhone4_wifi_problem"},
            {"LightsCOIL", "_3Gs_light_coil"}, {"GsNoDisplay", "_3gs__nodisplay"}, {"GsAntenna", "_3Gs_antenna"},
            {"GsCameraProblem", "_3gs_camera_problem"}, {"GsCameraSolution", "_3gs_camerasolution"},
            {"GsDisplayProblem", "_3gs_display_problem"}, {"GsEarpiece", "_3gs_earpiece"},
            {"GsMotherboardDiagram1", "_3Gs_motherboard_diagram"}, {"GsMotherboardDiagram2", "_3Gs_motherboard_diagram2"},
            {"GsRepairError96", "_3Gs_repair_error_9_6"}, {"GsBacklight", "Back_light_iphone_3gs"},
            {"GsLight", "light_3gs"}, {"GsSwitch", "switch_3gs"}, {"GsSwitch2", "switchj"},
            {"GChargingProblem", "_3g_Charging_Problem"}, {"GChargingProblem1", "_3g_Charging_Problem1"},
            {"GEarpiece", "_3g_earpiece"}, {"GHomeButtonProblem", "_3G_Home_button_Problem"},
            {"GHomeButtonProblem1", "_3g_home_button_problem1"}, {"GHomeButtonWays", "_3G_HomeButtonWays"},
            {"GLogicDiagram", "_3G_logic_diagram"}, {"GMotherboardDiagram1", "_3G_Motherboard_diagram"},
            {"GMotherboardDiagram2", "_3G_Motherboard_diagram2"}, {"GSignalDrops", "_3G_signal_drops"},
            {"GSimProblem", "_3g_sim_problem"}, {"GWeakSignal", "_3g_weak_signal"}, {"GSimJumper", "jumpersimiphone3g"},
            {"GLightSencorConnector", "light_sencor_connector_3g"}, {"GLightSolution", "This_is_iPhone_3G_Light_Solution_"},
            {"Ipad2MicProblem", "ipad2_mic_problem"}, {"Ipad2NoLight", "ipad2_no_light"},
            {"Ipod4ScrumbleDisplay", "iPod4__scrumble_display"}, {"Ipod4ChargingProblem", "ipod4_charging_problem"},
            {"Ipod4SoundsProblem", "iPod4_Sounds_Problem"}, {"Ipod3DeadProblem", "ipod3g_dead"},
            {"Ipod1gWhiteScreenProblem", "ipod1_white_screen_problem"}}
        Using form = StartForm()
            Dim page = OpenTab(form, "Repair Hints")
            Dim picture = CType(page.Controls("PictureBox10"), PictureBox)
            Dim clicked = 0
            For Each menu In page.Controls.OfType(Of MenuStrip)().Single().Items.Cast(Of ToolStripMenuItem)()
                For Each item In menu.DropDownItems.Cast(Of ToolStripItem)()
                    item.PerformClick()
                    ' The menu item's name with "ToolStripMenuItem" removed is the key, for
                    ' example "GsEarpieceToolStripMenuItem" becomes "GsEarpiece" and maps to
                    ' "_3gs_earpiece"; a name missing from the table throws KeyNotFoundException.
                    Assert.Equal(SizeOf(hints(item.Name.Replace("ToolStripMenuItem", ""))), picture.Image.Size)
                    clicked += 1
                Next
            Next
            ' Every item's key was found in the table, so a matching count means the menus hold as
            ' many items as the table has entries.
            Assert.Equal(hints.Count, clicked)
        End Using
    End Sub

    ' The ABOUT tab's buttons hand their addresses to the browser: stubs/iexplore, run through
    ' stubs/with-browser, adds each address that it is given to the file that IEXPLORE_LOG names.
    <Fact>
    Public Sub AboutButtonsHandTheirAddressesToTheBrowser()
        ' GetTempFileName creates an empty file, so the log starts with zero lines and line n
        ' belongs to the n-th click.
        Dim log = IO.Path.GetTempFileName()
        ' The variable is set on the test process, and processes started from it inherit it.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        Using form = StartForm()
            Dim page = OpenTab(form, "ABOUT")
            Dim opened = 0
            For Each link In {"Button72 http://www.repairforum.example/forum", "Button163 http://www.repairguides.example"}
                ' Each entry is a button name and the address that button is expected to log,
                ' split at the single space.
                Dim parts = link.Split(" "c)
                CType(page.Controls(parts(0)), Button).PerformClick()
                opened += 1
                ' Shell does not wait for the browser.
                Dim deadline = Now.AddSeconds(10)
                ' Polls until the log has one line per click so far, for at most ten seconds;
                ' after the deadline the assertion still runs.
                While IO.File.ReadAllLines(log).Length < opened AndAlso Now < deadline
                    Threading.Thread.Sleep(100)
                End While
                ' ElementAtOrDefault yields Nothing when the line never arrived, so a timeout
                ' fails as an unequal value instead of an index exception.
                Assert.Equal(parts(1), IO.File.ReadAllLines(log).ElementAtOrDefault(opened - 1))
            Next
        End Using
    End Sub

End Class
