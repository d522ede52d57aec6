''' <summary>
''' The survey forms' "?" buttons open a help page shipped under resources\HELP-QUARETRA9 next to
''' the program. 9D's SUMMARY "?" is one a user can see (9B shows none). Mono keeps no Url for a
''' WebBrowser without an engine, so the page is named here as the button's code names it.
''' QUARETRA12's "?" is not pressed: its browser sits straight on the form and Mono has no engine.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub SummaryHelpIn9DOpensAShippedPage()
        Ui.Run(Sub()
                   Ui.Main().but9D.PerformClick()
                   Dim f = LansaZo.My.MyProject.Forms.fQUARETRA9D
                   Try
                       Ui.Pump(Function() f.klaargeload, 3000)
                       f.TabControl1.SelectedTab = f.TabPage5
                       f.Button36.PerformClick()
                       Assert.True(f.pichelpbut.Visible)
                       Assert.True(File.Exists(f.dynamicloc & "HELP-QUARETRA9\pavementcondition.htm"))
                   Finally
                       f.Dispose()
                   End Try
               End Sub)
    End Sub
End Class
