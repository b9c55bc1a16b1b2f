'One test per job of ../shared/JOBS.md, then the layout's rules. Each screen is hosted as a host embeds it.
Public Class PanelTests

    ''' <summary>
    ''' Subclass that overrides nothing, so Initialize, ApplyOptions and CheckForm run only as the
    ''' base screen defines them.
    ''' </summary>
    Private Class PlainScreen
        Inherits Global.PdfCGuiPanel.PdfCGuiPanel
    End Class

    ''' <summary>
    ''' Builds a screen the way the example host does. xOffset and Tag are set before the screen is
    ''' added and shown, so any later resize already sees them.
    ''' </summary>
    Private Shared Function Hosted(Optional ByVal xOffset As Integer = 0, Optional ByVal tag As String = Nothing) As Global.PdfCGuiPanel.PdfCGuiPanel
        Dim host As New Form()
        Dim screen As New Global.PdfCGuiPanel.PdfCGuiPanel()
        ' A form must stop being top-level before another form's Controls collection will accept
        ' it; WinForms throws otherwise.
        screen.TopLevel = False
        screen.xOffset = xOffset
        screen.Tag = tag
        host.Controls.Add(screen)
        screen.Show()
        Return screen
    End Function

    <Fact>
    Public Sub CreateBuildsControlsFromItsResources()
        Dim screen As New Global.PdfCGuiPanel.PdfCGuiPanel()
        ' Size, rule position, colour and background image are checked on a screen that was never
        ' hosted, so they are the values it has at creation.
        Assert.Equal(New Size(640, 480), screen.ClientSize)
        Assert.Equal(New Point(24, 54), screen.lnDark.Location)
        Assert.Equal(Color.FromArgb(142, 163, 180).ToArgb(), screen.BackColor.ToArgb())
        Assert.NotNull(screen.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ResizeLaysOutHeadingRulesAndInnerPanel()
        Dim screen = Hosted()
        screen.ClientSize = New Size(800, 600)
        Assert.Equal(New Rectangle(0, 0, 800, 600), screen.picOuter.Bounds)
        ' The heading sits one pixel in and is 64 high, and the rules are 32 narrower than the 800
        ' width.
        Assert.Equal(New Rectangle(1, 1, 800, 64), screen.picHeading.Bounds)
        Assert.Equal(768, screen.lnDark.Width)
        Assert.Equal(768, screen.lnLight.Width)
        Assert.Equal(New Point(200, 182), screen.picInner.Location)
    End Sub

    <Fact>
    Public Sub XOffsetShiftsOuterAndComesOffTheFreeWidth()
        Dim screen = Hosted(xOffset:=20)
        screen.ClientSize = New Size(800, 600)
        Assert.Equal(New Rectangle(20, 0, 800, 600), screen.picOuter.Bounds)
        ' The 20-pixel offset moves the inner panel from 200 to 190, so half the offset comes off
        ' the centring.
        Assert.Equal(190, screen.picInner.Left)
    End Sub

    <Fact>
    Public Sub NoRedrawTagKeepsOuterSize()
        Dim screen = Hosted(tag:="NOREDRAW")
        screen.ClientSize = New Size(800, 600)
        Assert.Equal(New Size(640, 480), screen.picOuter.Size)
        ' An empty tag lays out like no tag at all, unlike "NOREDRAW".
        Dim empty = Hosted(tag:="")
        empty.ClientSize = New Size(800, 600)
        Assert.Equal(New Size(800, 600), empty.picOuter.Size)
    End Sub

    <Fact>
    Public Sub NotHostedLaysNothingOut()
        Dim screen As New Global.PdfCGuiPanel.PdfCGuiPanel()
        screen.ClientSize = New Size(800, 600)
        Assert.Equal(New Size(640, 480), screen.picOuter.Size)
        ' Even resizing picOuter directly leaves the inner panel at its creation position.
        screen.picOuter.Size = New Size(800, 600)
        Assert.Equal(New Point(120, 122), screen.picInner.Location)
    End Sub

    <Fact>
    Public Sub ScreensWithNoChecksPassCheckForm()
        Dim screen As New PlainScreen()
        screen.Initialize()
        screen.ApplyOptions()
        Assert.True(screen.CheckForm())
    End Sub

    <Fact>
    Public Sub ExampleWindowKeepsInnerPanelCentred()
        Dim screen As Global.PdfCGuiPanel.PdfCGuiPanel = Nothing
        ' Application.Run blocks until the window closes. So this one-shot tick resizes the
        ' window, captures the screen and closes the window. Against 800 wide, 900 moves the inner
        ' panel by 50, from 200 to 250.
        Dim timer As New Timer() With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim host = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Text = "PdfCGuiPanel example")
                host.ClientSize = New Size(900, 700)
                screen = host.Controls(0)
                host.Close()
            End Sub
        timer.Start()
        Global.Example.Program.Main()
        Assert.Equal(New Point(250, 232), screen.picInner.Location)
    End Sub

    <Fact>
    Public Sub TooSmallLeavesRulesAndInnerPanelWhereTheyWere()
        Dim screen = Hosted()
        screen.ClientSize = New Size(32, 300)
        ' Too narrow a window leaves the rules and the inner panel at their creation values.
        Assert.Equal(606, screen.lnDark.Width)
        Assert.Equal(New Point(120, 122), screen.picInner.Location)
    End Sub

    <Fact>
    Public Sub OddFreeSpaceIsRoundedToEven()
        Dim screen = Hosted()
        screen.ClientSize = New Size(803, 605)
        ' Three extra pixels on each axis move the inner panel by 2, not 1.5.
        Assert.Equal(New Point(202, 184), screen.picInner.Location)
    End Sub

End Class
