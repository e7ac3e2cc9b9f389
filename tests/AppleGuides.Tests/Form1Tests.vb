Imports System.ComponentModel
Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    Private Shared ReadOnly Pictures As New ResourceManager("Apple_Guides.Resources", GetType(Form1).Assembly)

    ' The main form as the program's start makes it: My.Application's OnCreateMainForm.
    Private Shared Function StartForm() As Form1
        Dim appType = GetType(Form1).Assembly.GetType("Apple_Guides.My.MyApplication")
        Dim app = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app, Nothing), Form1)
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowOpensWithItsTabsAndFirstPicture()
        Using form = StartForm()
            Dim tabs = form.Controls.OfType(Of TabControl)().Single()
            Assert.Equal({"TearDown", "Repair Hints", "ABOUT"}, tabs.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
            Dim firstImage = New ComponentResourceManager(GetType(Form1)).GetObject("picMyImage.Image")
            Assert.Equal(firstImage.Size, CType(form.Controls.Find("picMyImage", True).Single(), PictureBox).Image.Size)
        End Using
    End Sub

End Class
