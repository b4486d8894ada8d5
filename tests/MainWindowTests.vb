Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' Starts the program once, as a user does, on a thread of its own: when its main window is idle,
' reads what the window shows, changes a setting of each type and closes the window.
Public Class ProgramRun
    ''' <summary>
    ''' Keyed by grid label with ordinal order, so uppercase names sort first ("Tuduri" before
    ''' "bgm"), giving the joined string its fixed order.
    ''' </summary>
    Public ReadOnly Shown As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
    Public GridObject As Object

    Public Sub New()
        Dim program As New Thread(AddressOf Run)
        ' A hung program thread then cannot keep the test process alive.
        program.IsBackground = True
        ' Windows Forms needs a single-threaded apartment.
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        ' Blocks until the window closes, so every test sees the finished run.
        If Not program.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The main window did not close.")
    End Sub

    Private Sub Run()
        AddHandler Application.Idle, AddressOf OnIdle
        Global.My.MyProject.Application.Run(New String() {})
    End Sub

    Private Sub OnIdle(ByVal sender As Object, ByVal e As EventArgs)
        ' Idle fires repeatedly, so unhooking first makes the read-and-close run once.
        RemoveHandler Application.Idle, AddressOf OnIdle
        Dim window As Form1 = CType(Application.OpenForms(0), Form1)
        GridObject = window.PropertyGrid1.SelectedObject
        ' Reads every row that shares the selected row's parent.
        For Each item As GridItem In window.PropertyGrid1.SelectedGridItem.Parent.GridItems
            ' Convert.ToString yields "" for Nothing, which is why unset settings show as "bgm=".
            Shown(item.Label) = Convert.ToString(item.Value)
        Next
        ' Changes a String, Short, Integer and Boolean setting before closing, for the saving
        ' test.
        With Global.My.MySettings.Default
            .myKoeSet = "Kyoko"
            .Htuon = 2
            .Renzoku = 30
            .bgm_on = True
        End With
        window.Close()
    End Sub
End Class

Public Class MainWindowTests
    Implements IClassFixture(Of ProgramRun)

    Private ReadOnly run As ProgramRun

    Public Sub New(ByVal run As ProgramRun)
        Me.run = run
    End Sub

    <Fact>
    Public Sub ShowsEverySettingWithItsDefault()
        Assert.Same(Global.My.MySettings.Default, run.GridObject)
        Assert.Equal("C1=0 C2=0 C3=0 EtoN=0 Htuon=1 Jikan=1 K1=0 K2=0 K3=0 Level=初級レベル Renzoku=20 Tuduri=True " &
                     "bgm= bgm_on=False e_onryo=100 eigo2=True j_onryo=100 myKoeSet= mySpeed=0 mySpeed_Eng=0 " &
                     "mykoeSet_Eng= nihon2=True setogo=False",
                     String.Join(" ", run.Shown.Select(Function(setting) setting.Key & "=" & setting.Value)))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowSavesTheSettings()
        Dim settings As Global.My.MySettings = Global.My.MySettings.Default
        ' Reload reads back the stored values, so only what closing wrote can pass.
        settings.Reload()
        Assert.Equal("Kyoko", settings.myKoeSet)
        Assert.Equal(2S, settings.Htuon)
        Assert.Equal(30, settings.Renzoku)
        Assert.True(settings.bgm_on)
        ' The untouched defaults must come back as real values, not empty strings.
        Assert.Equal("初級レベル", settings.Level)
        Assert.Equal(100S, settings.j_onryo)
    End Sub
End Class
