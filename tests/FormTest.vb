Imports System.Reflection

''' <summary>
''' What every test of the forms starts from: the World Client stand-in running with an empty chat
''' file, no user settings file of the tests' own yet, as at a first start, and no window open. The
''' forms are the program's own default instances, and message boxes and dialogs are answered with
''' their own buttons.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Chat As String = Path.GetTempFileName()
    ''' <summary>Each dialog answered, as its title and, for a message box, ": " and its text.</summary>
    Protected ReadOnly Dialogs As New List(Of String)
    Private ReadOnly Answers As New Queue(Of String)
    Private WithEvents Watcher As New Timer With {.Interval = 50}

    Protected Sub New()
        Environment.SetEnvironmentVariable("VZDAPI_CHAT", Chat)
        Dim Store = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each Saved In If(Directory.Exists(Store), Directory.GetFiles(Store, "user.config", SearchOption.AllDirectories), {})
            If Path.GetFileName(Path.GetDirectoryName(Saved)).StartsWith("ExpressIt.Tests_") Then File.Delete(Saved)
        Next
        Settings.Reload()
    End Sub

    Friend Shared ReadOnly Property Settings As ExpressIt.My.MySettings
        Get
            Return ExpressIt.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As ExpressIt.My.MyProject.MyForms
        Get
            Return ExpressIt.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Opens the main window as the program's start does, from the saved settings.</summary>
    Protected Shared Function Start() As Form1
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>Ends this run of the program without its exit question and starts it again.</summary>
    Protected Shared Function Restart() As Form1
        CloseAll()
        Settings.Reload()
        Return Start()
    End Function

    Private Shared Sub CloseAll()
        For Each Window As Form In Application.OpenForms.Cast(Of Form).ToList()
            Window.Dispose()
        Next
    End Sub

    ''' <summary>The lines the World Client was given to say.</summary>
    Protected Function Said() As String()
        Return File.ReadAllLines(Chat)
    End Function

    ''' <summary>The name of a setting's number, as in CustomSevenName or MacroTwentyOne.</summary>
    Protected Shared Function Word(ByVal Number As Integer) As String
        Dim Words = Split("One Two Three Four Five Six Seven Eight Nine Ten Eleven Twelve Thirteen Fourteen Fifteen Sixteen Seventeen Eighteen Nineteen Twenty")
        If Number <= 20 Then Return Words(Number - 1)
        Return If(Number < 30, "Twenty", "Thirty") & If(Number Mod 10 = 0, "", Words(Number Mod 10 - 1))
    End Function

    Protected Shared Function Control(ByVal Window As Form, ByVal Name As String) As Control
        Return Window.Controls.Find(Name, True).Single()
    End Function

    ''' <summary>A left click with the mouse, which raises MouseClick as well as Click.</summary>
    Protected Shared Sub MouseClick(ByVal Target As Control)
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(Target, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    ''' <summary>The next dialogs that open are answered with these buttons, one each, in order.</summary>
    Protected Sub Answer(ByVal ParamArray Buttons As String())
        Array.ForEach(Buttons, AddressOf Answers.Enqueue)
        Watcher.Start()
    End Sub

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        Dim Dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(Window) Window.Modal AndAlso Window.Visible)
        If Dialog Is Nothing OrElse Answers.Count = 0 Then Return
        Dim Text = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dialogs.Add(Dialog.Text & If(Text Is Nothing, "", ": " & CStr(Text.GetValue(Dialog))))
        Dim Choice = Answers.Dequeue()
        Dialog.Controls.OfType(Of Button).Single(Function(Button) Button.Text = Choice).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Watcher.Dispose()
        CloseAll()
        File.Delete(Chat)
    End Sub
End Class
