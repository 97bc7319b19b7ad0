''' <summary>The program's own start: MyApplication creates MainForm, whose buttons open the elements.</summary>
Public Class StartTests

    ''' <summary>
    ''' Subclassing exposes the protected OnCreateMainForm, so MainForm is built as at startup
    ''' without running the application's message loop.
    ''' </summary>
    Private Class Start
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return Me.MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartCreatesMainFormWhoseFloorButtonOpensTheFloorScreenAndClosingItComesBack()
        Ui.Run(Sub()
                   Dim main = DirectCast(New Start().CreateMainForm(), MainForm)
                   main.Show()
                   ' The floor button hides MainForm while the floor screen is open; closing that
                   ' screen shows MainForm again.
                   main.SolaioBT.PerformClick()
                   Assert.True(My.Forms.RinforzoSolaio.Visible)
                   Assert.False(main.Visible)
                   My.Forms.RinforzoSolaio.Close()
                   Assert.True(main.Visible)
               End Sub)
    End Sub

End Class
