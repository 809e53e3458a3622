<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test shares: default settings, a main window made and shown as the program makes it
''' (served by the stand-ins that the test command starts), and no window left behind.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Settings As CV.My.MySettings = CV.My.MySettings.Default
    Friend ReadOnly Forms As CV.My.MyProject.MyForms = CV.My.MyProject.Forms
    Protected Shared ReadOnly Feed As String = Path.Combine(Environment.GetEnvironmentVariable("CV_WEB"), "www.bnr.ro", "nbrfxrates.xml")

    Protected Sub New()
        ' Mono's Settings.Reset keeps what an earlier run saved, so each default is set and saved.
        For Each setting As Configuration.SettingsProperty In Settings.Properties
            Settings(setting.Name) = Convert.ChangeType(setting.DefaultValue, setting.PropertyType)
        Next
        Settings.Save()
    End Sub

    Protected Function Start() As CV.frm_convertor_valutar
        Forms.frm_convertor_valutar.Show()
        Return Forms.frm_convertor_valutar
    End Function

    ''' <summary>Raises a control's event as the user's action does, through its protected On... method.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub

    Protected Shared Sub Click(ByVal label As Control)
        Raise(label, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>Whether the screen shows the label's green text where the label stands, once the windows are painted.</summary>
    Protected Shared Function ShownOnScreen(ByVal label As Label) As Boolean
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
        Dim area = label.RectangleToScreen(label.ClientRectangle)
        Using shot As New Bitmap(area.Width, area.Height)
            Using screen = Graphics.FromImage(shot)
                screen.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            Return Enumerable.Range(0, area.Width * area.Height).Select(Function(i) shot.GetPixel(i Mod area.Width, i \ area.Width)).Any(Function(c) c.G > c.R + 40 AndAlso c.G > c.B)
        End Using
    End Function

    ''' <summary>Runs the action and closes the message box it opens; returns that box's title.</summary>
    Protected Shared Function CloseMessageBox(ByVal action As Action) As String
        Dim title As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                           title = box.Text
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return title
    End Function

    ''' <summary>Sets one rate in the served current-day feed (restored by the caller's Using).</summary>
    Protected Shared Function ServeRate(ByVal currency As String, ByVal rate As String) As IDisposable
        Return New ServedFile(Feed, System.Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(Feed), "(currency=""" & currency & """[^>]*>)[^<]*", "${1}" & rate))
    End Function

    Private Class ServedFile
        Implements IDisposable
        Private ReadOnly file, original As String
        Public Sub New(ByVal file As String, ByVal content As String)
            Me.file = file
            original = IO.File.ReadAllText(file)
            IO.File.WriteAllText(file, content)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            IO.File.WriteAllText(file, original)
        End Sub
    End Class

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frm_convertor_valutar = Nothing
        Forms.frm_personalizare = Nothing
        Forms.frm_spune_unui_prieten = Nothing
        Forms.frm_despre = Nothing
        Forms.frm_confirmare_versiune = Nothing
        Forms.frm_indici_tranzactii_forex = Nothing
    End Sub

End Class
