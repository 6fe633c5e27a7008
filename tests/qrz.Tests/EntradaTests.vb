' Runs the splash and the main window through the default instances that My.Application uses.
Public Class EntradaTests
    ''' <summary>
    ''' Pumps the message loop on the test thread so the forms' events can run, and gives up after
    ''' 30 seconds even if the condition never holds.
    ''' </summary>
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(30)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub

    <Fact>
    Public Sub SplashFillsItsBarThenHandsOnToForm1()
        Dim splash = qrz.My.Forms.entrada
        Dim main = qrz.My.Forms.Form1
        Dim widthAtHandOver = 0, splashVisibleAtHandOver = True
        ' Records the splash's state at the moment the main window is first shown.
        AddHandler main.Shown, Sub()
                                   widthAtHandOver = splash.barra.Width
                                   splashVisibleAtHandOver = splash.Visible
                               End Sub
        splash.Show()
        PumpUntil(Function() main.Visible)
        ' PumpUntil returns silently on timeout, so this assertion is what catches a handover that
        ' never happened.
        Assert.True(main.Visible)
        Assert.Equal(200, widthAtHandOver)
        Assert.False(splashVisibleAtHandOver)
        main.Close()
        splash.Close()
    End Sub

    <Fact>
    Public Sub ClosingForm1ClosesEntrada()
        Dim splash = qrz.My.Forms.entrada
        Dim splashClosed = False
        AddHandler splash.FormClosed, Sub() splashClosed = True
        splash.Show()
        PumpUntil(Function() qrz.My.Forms.Form1.Visible)
        ' Closing the window runs Form1_FormClosed, which closes the splash.
        qrz.My.Forms.Form1.Close()
        Assert.True(splashClosed)
    End Sub
End Class
