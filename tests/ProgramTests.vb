' Runs PF_table once as its Sub Main does: My.Application.Run, with the main window closed as soon as it shows.
Public Class ProgramRun
    Public MainForm As Form, Title As String, CardImages As Integer
    Public ShutdownRaised, SettingsSaved As Boolean

    ''' <summary>
    ''' The class fixture builds this once and shares it with every test. Run blocks here until the
    ''' main form closes, so all fields are set before any test reads them.
    ''' </summary>
    Public Sub New()
        ' Both handlers are attached before Run starts, or the events raised on exit would go
        ' unseen.
        AddHandler My.Settings.SettingsSaving, Sub() SettingsSaved = True
        AddHandler My.Application.Shutdown, Sub() ShutdownRaised = True
        Dim closer As New Timer With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    ' Stopping at the first tick makes the capture and close
                                    ' happen only once.
                                    closer.Stop()
                                    MainForm = My.Application.OpenForms(0)
                                    Title = MainForm.Text
                                    ' The flow panel is the only control Form1 adds, so
                                    ' Controls(0) is the panel. Only boxes holding a Bitmap are
                                    ' counted.
                                    CardImages = MainForm.Controls(0).Controls.OfType(Of PictureBox)().Count(Function(p) TypeOf p.Image Is Bitmap)
                                    ' Closing the main form ends Run, which lets the constructor
                                    ' return.
                                    MainForm.Close()
                                End Sub
        closer.Start()
        My.Application.Run(New String() {})
    End Sub
End Class

Public Class ProgramTests
    Implements IClassFixture(Of ProgramRun)

    Private ReadOnly run As ProgramRun

    Public Sub New(run As ProgramRun)
        Me.run = run
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowAndClosingItShutsDown()
        Assert.IsType(Of Form1)(run.MainForm)
        Assert.Equal("PF_table", run.Title)
        Assert.True(run.ShutdownRaised)
    End Sub

    <Fact>
    Public Sub EveryCardPropertyReturnsItsBitmap()
        ' Only static non-public Bitmap properties are taken, which matches the generated resource
        ' class's Friend members.
        Dim cards = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' 54 matches the images Form1 places on the table.
        Assert.Equal(54, cards.Count)
        Assert.All(cards, Sub(p) Assert.IsType(Of Bitmap)(p.GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub MainWindowShowsThe54CardImages()
        Assert.Equal(54, run.CardImages)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnExit()
        Assert.True(run.SettingsSaved)
    End Sub
End Class
