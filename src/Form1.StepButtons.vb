Partial Public Class Form1

    ''' <summary>
    ''' The numbers in these field names do not follow the region order below. PictureBox1 serves
    ''' the iPad3 group, PictureBox2 the 3G group and PictureBox3 the 2G group.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Only Button71 and Button73 to Button77 write to this box. Each of those six handlers
    ''' replaces the whole image, so the box shows whichever was clicked last.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Seventeen handlers write to this box, one for each diagram from ipad11 to ipad117. Like
    ''' every box here, it keeps no history, only the most recent picture.
    ''' </summary>
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox10 is filled only by the menu item handlers near the end of the class, never by a
    ''' button.
    ''' </summary>
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox

#Region "3Gs"
    ''' <summary>
    ''' The 3Gs group draws into PictureBox3gs. Button and resource numbers match here (btn3Gs6
    ''' shows _3Gs6), and they start at 6. Each Handles clause subscribes its sub to its own button
    ''' directly.
    ''' </summary>
    Private Sub btn3Gs6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs6.Click
        ' Resource properties whose names begin with a digit carry a leading underscore, because a
        ' VB identifier cannot start with a digit. Renaming the resource changes the generated
        ' property, and this line then fails at compile time rather than at run time.
        Me.PictureBox3gs.Image = My.Resources._3Gs6
    End Sub

    Private Sub btn3Gs7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs7.Click
        ' Button and resource share the number here, so btn3Gs7 shows _3Gs7. A new step needs a
        ' matching button, resource and handler written in the same pattern.
        Me.PictureBox3gs.Image = My.Resources._3Gs7
    End Sub

    ''' <summary>
    ''' No field records which 3Gs step is on screen. The Image property of PictureBox3gs is the
    ''' only state these handlers change.
    ''' </summary>
    Private Sub btn3Gs8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs8.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs8
    End Sub

    ''' <summary>
    ''' Clicking btn3Gs9 after btn3Gs8 replaces _3Gs8 outright. Steps are never combined or shown
    ''' side by side in the box.
    ''' </summary>
    Private Sub btn3Gs9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs9.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs9
    End Sub

    ''' <summary>
    ''' From ten on the suffix has two digits, so in an alphabetical resource list _3Gs10 sorts
    ''' before _3Gs6 (1 comes before 6), although it is a later step.
    ''' </summary>
    Private Sub btn3Gs10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs10.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs10
    End Sub

    ''' <summary>
    ''' The compiler matches the whole property name, never a prefix, so _3Gs11 could never resolve
    ''' to a resource named _3Gs1.
    ''' </summary>
    Private Sub btn3Gs11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs11.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs11
    End Sub

    ''' <summary>
    ''' Handlers in this group can run in any order. Each one sets its picture regardless of which
    ''' step was shown before.
    ''' </summary>
    Private Sub btn3Gs12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs12.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs12
    End Sub

    ''' <summary>
    ''' This handler is tied to btn3Gs13 only through its Handles clause. Removing that button from
    ''' the form means removing this handler too, or the clause no longer compiles.
    ''' </summary>
    Private Sub btn3Gs13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs13.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs13
    End Sub

    ''' <summary>
    ''' This is the last of the nine 3Gs handlers, 6 through 14. All nine write to PictureBox3gs,
    ''' and no other handler here touches that box.
    ''' </summary>
    Private Sub btn3Gs14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs14.Click
        Me.PictureBox3gs.Image = My.Resources._3Gs14
    End Sub

#End Region
#Region "3G"
    ''' <summary>
    ''' The 3G group draws into PictureBox2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In this group button and resource numbers are equal, from Button1 showing _3g1 up to
        ' Button23 showing _3g23.
        Me.PictureBox2.Image = My.Resources._3g1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The lowercase g carries no meaning to the compiler. _3G2 written here would name the
        ' same property as _3g2.
        Me.PictureBox2.Image = My.Resources._3g2
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.PictureBox2.Image = My.Resources._3g3
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Each handler reads one fixed property, so the step shown depends only on which button
        ' raised Click, never on sender or e.
        Me.PictureBox2.Image = My.Resources._3g4
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.PictureBox2.Image = My.Resources._3g5
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' _3g6 belongs to the 3G step set, while _3Gs6 in the 3Gs group is a different resource.
        ' The s, not the case, keeps them apart.
        Me.PictureBox2.Image = My.Resources._3g6
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.PictureBox2.Image = My.Resources._3g7
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Each click on Button8 fetches _3g8 from the resources again instead of keeping the first
        ' copy.
        Me.PictureBox2.Image = My.Resources._3g8
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.PictureBox2.Image = My.Resources._3g9
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Button10 shows _3g10, which has nothing to do with _3g1 even though it begins with the
        ' same characters. Property names match only as a whole.
        Me.PictureBox2.Image = My.Resources._3g10
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.PictureBox2.Image = My.Resources._3g11
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Button12 shows _3g12. Matching numbers on both sides is the check to make when rewiring
        ' any handler in this group.
        Me.PictureBox2.Image = My.Resources._3g12
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.PictureBox2.Image = My.Resources._3g13
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' A click on Button14 while _3g20 is showing goes straight back to step 14. The code
        ' imposes no next or previous order on the steps.
        Me.PictureBox2.Image = My.Resources._3g14
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.PictureBox2.Image = My.Resources._3g15
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Button16 shows _3g16 in PictureBox2, and no 3G handler writes to any other box.
        Me.PictureBox2.Image = My.Resources._3g16
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.PictureBox2.Image = My.Resources._3g17
    End Sub


    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.PictureBox2.Image = My.Resources._3g18
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Me.PictureBox2.Image = My.Resources._3g19
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Button20 shows _3g20. The 2G group also reaches 20, as _2g20, but through Button43 and
        ' into PictureBox3.
        Me.PictureBox2.Image = My.Resources._3g20
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Me.PictureBox2.Image = My.Resources._3g21
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Me.PictureBox2.Image = My.Resources._3g22
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Button23 ends the 3G run. Button24 already belongs to the 2G group, so a 24th 3G step
        ' cannot reuse that button number.
        Me.PictureBox2.Image = My.Resources._3g23
    End Sub

#End Region
#Region "2G"
    ''' <summary>
    ''' The 2G group draws into PictureBox3. Button numbers continue on from the 3G group, so the
    ''' diagram index is the button number minus 23 (Button24 shows _2g1, Button43 shows _2g20).
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' _2g1 and _3g1 differ only in the digit before g. Changing that digit moves a button to
        ' the other model's step set.
        Me.PictureBox3.Image = My.Resources._2g1
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Me.PictureBox3.Image = My.Resources._2g2
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' 26 − 23 = 3, so Button26 shows _2g3.
        Me.PictureBox3.Image = My.Resources._2g3
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Me.PictureBox3.Image = My.Resources._2g4
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Me.PictureBox3.Image = My.Resources._2g5
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Me.PictureBox3.Image = My.Resources._2g6
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' 30 − 23 = 7, so Button30 shows _2g7. A handler that broke this rule would show a step
        ' out of sequence with its neighbours.
        Me.PictureBox3.Image = My.Resources._2g7
    End Sub


    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' The blank lines above Button31 do not start a new group. 31 − 23 = 8 still gives _2g8.
        Me.PictureBox3.Image = My.Resources._2g8
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Me.PictureBox3.Image = My.Resources._2g9
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' 33 − 23 = 10, so Button33 shows _2g10, the first two-digit 2G step.
        Me.PictureBox3.Image = My.Resources._2g10
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Me.PictureBox3.Image = My.Resources._2g11
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Me.PictureBox3.Image = My.Resources._2g12
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Me.PictureBox3.Image = My.Resources._2g13
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Me.PictureBox3.Image = My.Resources._2g14
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' 38 − 23 = 15, so Button38 shows _2g15. This subtraction is the quickest way to confirm a
        ' 2G handler shows the right picture.
        Me.PictureBox3.Image = My.Resources._2g15
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Me.PictureBox3.Image = My.Resources._2g16
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Me.PictureBox3.Image = My.Resources._2g17
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' 41 − 23 = 18, so Button41 shows _2g18.
        Me.PictureBox3.Image = My.Resources._2g18
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' 42 − 23 = 19, so Button42 shows _2g19, the next to last of the twenty 2G steps.
        Me.PictureBox3.Image = My.Resources._2g19
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Me.PictureBox3.Image = My.Resources._2g20
    End Sub

#End Region
#Region "iPad3"
    ''' <summary>
    ''' The iPad3 group draws into PictureBox1. Its resources are bare numbers (_1 to _27), and the
    ''' index is the button number minus 43 (Button44 shows _1, Button70 shows _27).
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' My.Resources._1 is a single resource named by a bare number, not an element of an array.
        ' Each of _1 to _27 is a separate property.
        Me.PictureBox1.Image = My.Resources._1
    End Sub


    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' A bare-number name such as _2 carries no device prefix. Any other resource later given a
        ' plain number as its name would collide with this set.
        Me.PictureBox1.Image = My.Resources._2
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' 46 − 43 = 3, so Button46 shows _3. That resource is unrelated to the _3g and _3Gs
        ' families despite the shared leading characters.
        Me.PictureBox1.Image = My.Resources._3
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Me.PictureBox1.Image = My.Resources._4
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' 48 − 43 = 5, so Button48 shows _5.
        Me.PictureBox1.Image = My.Resources._5
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Me.PictureBox1.Image = My.Resources._6
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Me.PictureBox1.Image = My.Resources._7
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' _8 here and _3g8 in the 3G group are different resources. Dropping the letters after the
        ' underscore would send a 3G picture to the iPad3 box, or the reverse.
        Me.PictureBox1.Image = My.Resources._8
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        Me.PictureBox1.Image = My.Resources._9
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' 53 − 43 = 10, so Button53 shows _10, the first two-digit iPad3 step.
        Me.PictureBox1.Image = My.Resources._10
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        Me.PictureBox1.Image = My.Resources._11
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        Me.PictureBox1.Image = My.Resources._12
    End Sub

    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Me.PictureBox1.Image = My.Resources._13
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        Me.PictureBox1.Image = My.Resources._14
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' 58 − 43 = 15, so Button58 shows _15. Every iPad3 handler writes to PictureBox1 and to no
        ' other box.
        Me.PictureBox1.Image = My.Resources._15
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Me.PictureBox1.Image = My.Resources._16
    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Me.PictureBox1.Image = My.Resources._17
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Me.PictureBox1.Image = My.Resources._18
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Me.PictureBox1.Image = My.Resources._19
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Me.PictureBox1.Image = My.Resources._20
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        ' 64 − 43 = 21, so Button64 shows _21. At twenty-seven steps, the iPad3 set is the longest
        ' of the numbered runs here.
        Me.PictureBox1.Image = My.Resources._21
    End Sub

    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Me.PictureBox1.Image = My.Resources._22
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Me.PictureBox1.Image = My.Resources._23
    End Sub

    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Me.PictureBox1.Image = My.Resources._24
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Me.PictureBox1.Image = My.Resources._25
    End Sub

    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ' 69 − 43 = 26, so Button69 shows _26, one before the last.
        Me.PictureBox1.Image = My.Resources._26
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        Me.PictureBox1.Image = My.Resources._27
    End Sub

#End Region


    ''' <summary>
    ''' This is the one button handler that shows no diagram and touches no picture box; it opens
    ''' the forum in a separate process instead.
    ''' </summary>
    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        ' sURL is read only once, in the Shell call below, so changing the forum address means
        ' editing only the assignment that follows.
        Dim sURL As String
        ' The address is appended after a space on the command line, so the browser receives it as
        ' its argument.
        sURL = "http://www.repairforum.example/forum"
        ' Shell starts the process and returns at once without waiting for it to exit. With
        ' MinimizedFocus the browser window opens minimized but takes the focus.
        ' If the executable is not found, Shell throws FileNotFoundException, and nothing in this
        ' handler catches it.
        Shell("c:\program files\Internet Explorer\iexplore " & sURL, AppWinStyle.MinimizedFocus)
    End Sub

    ''' <summary>
    ''' PictureBox8 shows ipad21 to ipad26. Button71 gives the first diagram and Button73 to
    ''' Button77 the rest; Button72 sits in between as the forum button.
    ''' </summary>
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ' Button71 is the one handler in this set that falls outside the minus-71 rule used from
        ' Button73 on.
        Me.PictureBox8.Image = My.Resources.ipad21
    End Sub

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        Me.PictureBox8.Image = My.Resources.ipad22
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        Me.PictureBox8.Image = My.Resources.ipad23
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        ' From Button73 on, the diagram is the button number minus 71. 75 − 71 = 4, so Button75
        ' shows ipad24.
        Me.PictureBox8.Image = My.Resources.ipad24
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        Me.PictureBox8.Image = My.Resources.ipad25
    End Sub

    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        ' 77 − 71 = 6, so Button77 shows ipad26, the last of the six.
        Me.PictureBox8.Image = My.Resources.ipad26
    End Sub

    ''' <summary>
    ''' PictureBox9 shows ipad11 to ipad117, and the button numbers do not run in diagram order.
    ''' Button85, Button86 and Button88 to Button93 give ipad11 to ipad18. Button78 and Button79
    ''' give ipad19 and ipad110, and Button87 gives ipad111. Button80 to Button84 give ipad112 to
    ''' ipad116, and Button94 gives ipad117. These handlers are the only map from button to diagram,
    ''' so reordering buttons on the form needs no change here. Renumbering resources does.
    ''' </summary>
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ' Button85 shows ipad11 although Button78 has the lower number. The mapping follows
        ' resource order, not button order.
        Me.PictureBox9.Image = My.Resources.ipad11
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        Me.PictureBox9.Image = My.Resources.ipad12
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ' Button88 follows Button86 here because Button87 shows ipad111, a diagram from later in
        ' the set.
        Me.PictureBox9.Image = My.Resources.ipad13
    End Sub

    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        Me.PictureBox9.Image = My.Resources.ipad14
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        ' From Button88 to Button93 the diagram index is the button number minus 75. 90 − 75 = 15,
        ' so Button90 shows ipad15.
        Me.PictureBox9.Image = My.Resources.ipad15
    End Sub

    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Me.PictureBox9.Image = My.Resources.ipad16
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        Me.PictureBox9.Image = My.Resources.ipad17
    End Sub

    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        ' 93 − 75 = 18, so Button93 ends this run at ipad18.
        Me.PictureBox9.Image = My.Resources.ipad18
    End Sub

    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        ' Button78 jumps back below the numbers of the previous run to give ipad19.
        Me.PictureBox9.Image = My.Resources.ipad19
    End Sub

    ''' <summary>
    ''' In the run ipad11, ipad12 … ipad19, the set prefix and the index are joined with no
    ''' separator. So ipad110 comes after ipad19 in this set rather than after ipad109. The ipod
    ''' sets below follow the same pattern.
    ''' </summary>
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        Me.PictureBox9.Image = My.Resources.ipad110
    End Sub

    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        ' By number Button87 falls between Button86 and Button88, yet it shows ipad111, the
        ' eleventh diagram.
        Me.PictureBox9.Image = My.Resources.ipad111
    End Sub

    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        ' For Button80 to Button84 the index is the button number minus 68. 80 − 68 = 12, so
        ' Button80 shows ipad112.
        Me.PictureBox9.Image = My.Resources.ipad112
    End Sub

    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        Me.PictureBox9.Image = My.Resources.ipad113
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ' 82 − 68 = 14, so Button82 shows ipad114.
        Me.PictureBox9.Image = My.Resources.ipad114
    End Sub

    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        Me.PictureBox9.Image = My.Resources.ipad115
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        ' 84 − 68 = 16, so Button84 ends this run at ipad116.
        Me.PictureBox9.Image = My.Resources.ipad116
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        ' Button94 alone supplies ipad117, the seventeenth and last diagram of this box.
        Me.PictureBox9.Image = My.Resources.ipad117
    End Sub

    ''' <summary>
    ''' This menu item targets PictureBox10, not PictureBox3gs. Choosing it leaves the diagram shown
    ''' in the 3Gs group untouched and replaces whatever another menu item last put in PictureBox10.
    ''' </summary>
    Private Sub LightsCOILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightsCOILToolStripMenuItem.Click
        ' _3Gs_light_coil belongs with the 3Gs resource names, but the 3Gs step buttons never show
        ' it. Only this menu item does.
        Me.PictureBox10.Image = My.Resources._3Gs_light_coil
    End Sub

    ''' <summary>
    ''' PictureBox4 shows ipod41 to ipod423, in two non-consecutive runs of button numbers.
    ''' Button97, Button99, Button101, Button102 and Button111 to Button117 give ipod41 to ipod411.
    ''' Button96, Button98, Button100 and Button103 to Button110 give ipod412 to ipod422, and
    ''' Button95 gives ipod423.
    ''' </summary>
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        ' Button97 shows ipod41 although Button95 and Button96 have lower numbers. In this set,
        ' button order and diagram order differ throughout.
        Me.PictureBox4.Image = My.Resources.ipod41
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' The odd buttons 97, 99 and 101 give diagrams 1 to 3, while the even buttons 96, 98 and
        ' 100 give 12 to 14.
        Me.PictureBox4.Image = My.Resources.ipod42
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Me.PictureBox4.Image = My.Resources.ipod43
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Button102 breaks the odd-number pattern and gives ipod44.
        Me.PictureBox4.Image = My.Resources.ipod44
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        ' For Button111 to Button117 the index is the button number minus 106. 111 − 106 = 5, so
        ' Button111 shows ipod45.
        Me.PictureBox4.Image = My.Resources.ipod45
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Me.PictureBox4.Image = My.Resources.ipod46
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ' 113 − 106 = 7, so Button113 shows ipod47.
        Me.PictureBox4.Image = My.Resources.ipod47
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        Me.PictureBox4.Image = My.Resources.ipod48
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        Me.PictureBox4.Image = My.Resources.ipod49
    End Sub

    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        ' ipod410 is the tenth diagram of the ipod4 set, following ipod49.
        Me.PictureBox4.Image = My.Resources.ipod410
    End Sub

    Private Sub Button117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button117.Click
        ' 117 − 106 = 11, so Button117 shows ipod411, which closes the first run.
        Me.PictureBox4.Image = My.Resources.ipod411
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ' Button96, one below the first run's opening button 97, starts the second run with
        ' ipod412.
        Me.PictureBox4.Image = My.Resources.ipod412
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        Me.PictureBox4.Image = My.Resources.ipod413
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Me.PictureBox4.Image = My.Resources.ipod414
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' For Button103 to Button110 the index is the button number minus 88. 103 − 88 = 15, so
        ' Button103 shows ipod415.
        Me.PictureBox4.Image = My.Resources.ipod415
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        Me.PictureBox4.Image = My.Resources.ipod416
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Me.PictureBox4.Image = My.Resources.ipod417
    End Sub

    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        ' 106 − 88 = 18, so Button106 shows ipod418.
        Me.PictureBox4.Image = My.Resources.ipod418
    End Sub

    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click
        Me.PictureBox4.Image = My.Resources.ipod419
    End Sub

    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click
        Me.PictureBox4.Image = My.Resources.ipod420
    End Sub

    Private Sub Button109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button109.Click
        Me.PictureBox4.Image = My.Resources.ipod421
    End Sub

    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ' 110 − 88 = 22, so Button110 shows ipod422.
        Me.PictureBox4.Image = My.Resources.ipod422
    End Sub

    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ' Button95, the lowest number in this set, gives the last diagram, ipod423.
        Me.PictureBox4.Image = My.Resources.ipod423
    End Sub

    ''' <summary>
    ''' PictureBox5 shows ipod31 to ipod315. Button126 to Button132 give diagrams 1 to 7, Button119
    ''' to Button125 give 8 to 14, and Button118 gives 15. The lowest button number therefore shows
    ''' the last diagram.
    ''' </summary>
    Private Sub Button126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button126.Click
        ' For Button126 to Button132 the index is the button number minus 125. 126 − 125 = 1, so
        ' Button126 shows ipod31.
        Me.PictureBox5.Image = My.Resources.ipod31
    End Sub

    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        Me.PictureBox5.Image = My.Resources.ipod32
    End Sub

    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        Me.PictureBox5.Image = My.Resources.ipod33
    End Sub

    Private Sub Button129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button129.Click
        ' 129 − 125 = 4, so Button129 shows ipod34.
        Me.PictureBox5.Image = My.Resources.ipod34
    End Sub

    Private Sub Button130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button130.Click
        Me.PictureBox5.Image = My.Resources.ipod35
    End Sub

    Private Sub Button131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button131.Click
        Me.PictureBox5.Image = My.Resources.ipod36
    End Sub

    Private Sub Button132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button132.Click
        Me.PictureBox5.Image = My.Resources.ipod37
    End Sub

    Private Sub Button119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button119.Click
        ' For Button119 to Button125 the index is the button number minus 111. 119 − 111 = 8, so
        ' Button119 shows ipod38.
        Me.PictureBox5.Image = My.Resources.ipod38
    End Sub

    Private Sub Button120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button120.Click
        Me.PictureBox5.Image = My.Resources.ipod39
    End Sub

    Private Sub Button121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button121.Click
        ' 121 − 111 = 10, so Button121 shows ipod310. That resource belongs to this ipod3 set and
        ' is unrelated to ipod410 or ipod110.
        Me.PictureBox5.Image = My.Resources.ipod310
    End Sub

    Private Sub Button122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button122.Click
        Me.PictureBox5.Image = My.Resources.ipod311
    End Sub

    Private Sub Button123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button123.Click
        Me.PictureBox5.Image = My.Resources.ipod312
    End Sub

    Private Sub Button124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button124.Click
        Me.PictureBox5.Image = My.Resources.ipod313
    End Sub

    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        ' 125 − 111 = 14, so Button125 shows ipod314.
        Me.PictureBox5.Image = My.Resources.ipod314
    End Sub

    Private Sub Button118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button118.Click
        Me.PictureBox5.Image = My.Resources.ipod315
    End Sub

    ''' <summary>
    ''' PictureBox6 shows ipod21 to ipod216. Button141 to Button148 give diagrams 1 to 8, and
    ''' Button133 to Button140 give 9 to 16.
    ''' </summary>
    Private Sub Button141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button141.Click
        ' For Button141 to Button148 the index is the button number minus 140. 141 − 140 = 1, so
        ' Button141 shows ipod21.
        Me.PictureBox6.Image = My.Resources.ipod21
    End Sub

    Private Sub Button142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button142.Click
        Me.PictureBox6.Image = My.Resources.ipod22
    End Sub

    Private Sub Button143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button143.Click
        Me.PictureBox6.Image = My.Resources.ipod23
    End Sub

    Private Sub Button144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button144.Click
        Me.PictureBox6.Image = My.Resources.ipod24
    End Sub

    Private Sub Button145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button145.Click
        Me.PictureBox6.Image = My.Resources.ipod25
    End Sub

    Private Sub Button146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button146.Click
        Me.PictureBox6.Image = My.Resources.ipod26
    End Sub

    Private Sub Button147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button147.Click
        ' 147 − 140 = 7, so Button147 shows ipod27.
        Me.PictureBox6.Image = My.Resources.ipod27
    End Sub

    Private Sub Button148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button148.Click
        Me.PictureBox6.Image = My.Resources.ipod28
    End Sub

    Private Sub Button133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button133.Click
        ' For Button133 to Button140 the index is the button number minus 124. 133 − 124 = 9, so
        ' Button133 shows ipod29.
        Me.PictureBox6.Image = My.Resources.ipod29
    End Sub

    Private Sub Button134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button134.Click
        Me.PictureBox6.Image = My.Resources.ipod210
    End Sub

    Private Sub Button135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button135.Click
        Me.PictureBox6.Image = My.Resources.ipod211
    End Sub

    Private Sub Button136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button136.Click
        ' 136 − 124 = 12, so Button136 shows ipod212.
        Me.PictureBox6.Image = My.Resources.ipod212
    End Sub

    Private Sub Button137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button137.Click
        Me.PictureBox6.Image = My.Resources.ipod213
    End Sub

    Private Sub Button138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button138.Click
        Me.PictureBox6.Image = My.Resources.ipod214
    End Sub

    Private Sub Button139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button139.Click
        Me.PictureBox6.Image = My.Resources.ipod215
    End Sub

    Private Sub Button140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button140.Click
        ' 140 − 124 = 16, so Button140 shows ipod216, the last diagram of this box.
        Me.PictureBox6.Image = My.Resources.ipod216
    End Sub

    ''' <summary>
    ''' PictureBox7 shows ipod11 to ipod114. Button156 to Button162 give diagrams 1 to 7, and
    ''' Button149 to Button155 give 8 to 14.
    ''' </summary>
    Private Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        ' For Button156 to Button162 the index is the button number minus 155. 156 − 155 = 1, so
        ' Button156 shows ipod11.
        Me.PictureBox7.Image = My.Resources.ipod11
    End Sub

    Private Sub Button157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button157.Click
        Me.PictureBox7.Image = My.Resources.ipod12
    End Sub

    Private Sub Button158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button158.Click
        Me.PictureBox7.Image = My.Resources.ipod13
    End Sub

    Private Sub Button159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button159.Click
        ' 159 − 155 = 4, so Button159 shows ipod14.
        Me.PictureBox7.Image = My.Resources.ipod14
    End Sub

    Private Sub Button160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button160.Click
        Me.PictureBox7.Image = My.Resources.ipod15
    End Sub

    Private Sub Button161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button161.Click
        Me.PictureBox7.Image = My.Resources.ipod16
    End Sub

    Private Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        Me.PictureBox7.Image = My.Resources.ipod17
    End Sub

    Private Sub Button149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button149.Click
        ' For Button149 to Button155 the index is the button number minus 141. 149 − 141 = 8, so
        ' Button149 shows ipod18.
        Me.PictureBox7.Image = My.Resources.ipod18
    End Sub

    Private Sub Button150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button150.Click
        Me.PictureBox7.Image = My.Resources.ipod19
    End Sub

    Private Sub Button151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button151.Click
        ' 151 − 141 = 10, so Button151 shows ipod110, diagram 10 of the ipod1 set.
        Me.PictureBox7.Image = My.Resources.ipod110
    End Sub

    Private Sub Button152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button152.Click
        Me.PictureBox7.Image = My.Resources.ipod111
    End Sub

    Private Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        Me.PictureBox7.Image = My.Resources.ipod112
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        Me.PictureBox7.Image = My.Resources.ipod113
    End Sub

    Private Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        ' 155 − 141 = 14, so Button155 shows ipod114, the last diagram of this box.
        Me.PictureBox7.Image = My.Resources.ipod114
    End Sub

    ''' <summary>
    ''' The four menu item handlers from here on all write to PictureBox10. Each one replaces the
    ''' image left there by any other, including the LightsCOIL item above.
    ''' </summary>
    Private Sub IPhone4A4ICToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPhone4A4ICToolStripMenuItem.Click
        ' iphone4_A4_IC begins in lowercase while several other resources start iPhone4. To the
        ' compiler those prefixes are the same, so only the rest of the name tells the resources
        ' apart.
        Me.PictureBox10.Image = My.Resources.iphone4_A4_IC
    End Sub


    Private Sub IPhone4LCDLightProblemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPhone4LCDLightProblemToolStripMenuItem.Click
        ' The LCD light picture appears in the same box as the A4 IC picture, so choosing either
        ' one removes the other from view.
        Me.PictureBox10.Image = My.Resources.iphone4_LCD_light_Problem
    End Sub
    ''' <summary>
    ''' This item and the one below show two separate resources, iphone4_mic_problem_2 and
    ''' iPhone4_mic_problem, in the same shared box.
    ''' </summary>
    Private Sub IPhone4MicProblem2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPhone4MicProblem2ToolStripMenuItem.Click
        ' Without the _2, this item would point at iPhone4_mic_problem, and both mic items would
        ' show the same picture.
        Me.PictureBox10.Image = My.Resources.iphone4_mic_problem_2
    End Sub


    ''' <summary>
    ''' Choosing this item after the one above replaces the second mic picture. The order of
    ''' selection alone decides which one stays on screen.
    ''' </summary>
    Private Sub IPhone4MicProblemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPhone4MicProblemToolStripMenuItem.Click
        ' VB identifiers are case-insensitive, so the capital P in iPhone4 does not matter to the
        ' compiler. Two resources whose names differ only in case would still clash as properties.
        Me.PictureBox10.Image = My.Resources.iPhone4_mic_problem
    End Sub


End Class
