' Lets the user browse stored images with buttons: each click handler puts one embedded image
' resource into a picture box, replacing whatever that box showed before. All iPhone 4S buttons
' write to picMyImage and all 3Gs buttons write to PictureBox3gs, so the two groups never
' overwrite each other's display, and within a group the last click decides what is shown. The
' handlers keep no state of their own and need no call order; the only state they touch is the
' Image property of those two picture boxes. The WithEvents fields make these controls and menu
' items members of the form that handlers can bind to with Handles clauses.
Partial Public Class Form1

    ''' <summary>
    ''' WithEvents lets any method of Form1 subscribe to these items' events with a Handles clause,
    ''' and if a field is later assigned a different item, the Handles bindings move to the new
    ''' object and leave the old one. Friend access exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents GsMotherboardDiagram1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsMotherboardDiagram2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsRepairError96ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsBacklightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsSwitchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GsSwitch2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GChargingProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GChargingProblem1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GEarpieceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GHomeButtonProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GHomeButtonProblem1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GHomeButtonWaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GLogicDiagramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMotherboardDiagram1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMotherboardDiagram2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSignalDropsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSimProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GWeakSignalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GSimJumperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GLightSencorConnectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GLightSolutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipad2MicProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipad2NoLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipod4ScrumbleDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipod4ChargingProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipod4SoundsProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipod3DeadProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipod1gWhiteScreenProblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Button163, Label11 and Label14 follow the same rule: WithEvents and Friend, so a Handles
    ''' clause can bind to them and other code in the assembly can reach them.
    ''' </summary>
    Friend WithEvents Button163 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

#Region " iPhones 4S "

    ''' <summary>
    ''' Each iPhone 4S handler is bound through its Handles clause to exactly one button and ignores
    ''' sender and e. The button number matches the resource number, so btniPhone4s1 through
    ''' btniPhone4s18 map one to one onto iPhone4s1 through iPhone4s18. A nineteenth image would
    ''' need a new resource, button and handler in this same pattern.
    ''' </summary>
    Private Sub btniPhone4s1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s1.Click

        ' Assigning Image makes the picture box repaint with the new bitmap. Clicking the same
        ' button twice shows the same picture again, so repeating a click changes nothing visible.
        picMyImage.Image = My.Resources.iPhone4s1

    End Sub
    Private Sub btniPhone4s2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s2.Click

        picMyImage.Image = My.Resources.iPhone4s2

    End Sub
    Private Sub btniPhone4s3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s3.Click

        picMyImage.Image = My.Resources.iPhone4s3

    End Sub
    Private Sub btniPhone4s4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s4.Click

        picMyImage.Image = My.Resources.iPhone4s4

    End Sub
    Private Sub btniPhone4s5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s5.Click

        picMyImage.Image = My.Resources.iPhone4s5

    End Sub
    Private Sub btniPhone4s6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s6.Click

        picMyImage.Image = My.Resources.iPhone4s6

    End Sub
    Private Sub btniPhone4s7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s7.Click

        picMyImage.Image = My.Resources.iPhone4s7

    End Sub
    Private Sub btniPhone4s8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s8.Click

        picMyImage.Image = My.Resources.iPhone4s8

    End Sub
    Private Sub btniPhone4s9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s9.Click

        picMyImage.Image = My.Resources.iPhone4s9

    End Sub
    Private Sub btniPhone4s10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s10.Click

        picMyImage.Image = My.Resources.iPhone4s10

    End Sub
    ''' <summary>
    ''' For example, clicking btniPhone4s3 and then btniPhone4s11 leaves picMyImage showing
    ''' iPhone4s11, because each assignment overwrites the previous one.
    ''' </summary>
    Private Sub btniPhone4s11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s11.Click

        picMyImage.Image = My.Resources.iPhone4s11

    End Sub
    Private Sub btniPhone4s12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s12.Click

        picMyImage.Image = My.Resources.iPhone4s12

    End Sub
    Private Sub btniPhone4s13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s13.Click

        picMyImage.Image = My.Resources.iPhone4s13

    End Sub
    Private Sub btniPhone4s14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s14.Click

        picMyImage.Image = My.Resources.iPhone4s14

    End Sub
    Private Sub btniPhone4s15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s15.Click

        picMyImage.Image = My.Resources.iPhone4s15

    End Sub
    Private Sub btniPhone4s16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s16.Click

        picMyImage.Image = My.Resources.iPhone4s16

    End Sub
    Private Sub btniPhone4s17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s17.Click

        picMyImage.Image = My.Resources.iPhone4s17

    End Sub
    Private Sub btniPhone4s18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniPhone4s18.Click

        picMyImage.Image = My.Resources.iPhone4s18

    End Sub

    ''' <summary>
    ''' The 3Gs handlers target their own picture box, so a click here leaves picMyImage showing
    ''' whichever iPhone 4S image was chosen last. For example, btniPhone4s3 followed by btn3Gs2
    ''' leaves both boxes filled, one with iPhone4s3 and the other with _3Gs2.
    ''' </summary>
    Private Sub btn3Gs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs1.Click

        ' The resource property names begin with an underscore because a Visual Basic identifier
        ' cannot start with a digit.
        PictureBox3gs.Image = My.Resources._3Gs1

    End Sub
    Private Sub btn3Gs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs2.Click

        PictureBox3gs.Image = My.Resources._3Gs2

    End Sub
    Private Sub btn3Gs3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs3.Click

        PictureBox3gs.Image = My.Resources._3Gs3

    End Sub
    Private Sub btn3Gs4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs4.Click

        PictureBox3gs.Image = My.Resources._3Gs4

    End Sub
    ''' <summary>
    ''' btn3Gs5 closes the 3Gs range at five images. Because My.Resources members are typed
    ''' properties, naming a resource that does not exist is a compile error rather than a failure
    ''' at click time.
    ''' </summary>
    Private Sub btn3Gs5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3Gs5.Click

        PictureBox3gs.Image = My.Resources._3Gs5

    End Sub


#End Region

End Class
