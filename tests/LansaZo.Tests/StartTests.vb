''' <summary>
''' Checks on the shared UI thread that the main form starts with an existing data folder path and a
''' non-empty inventory, and that the incomplete-list dialog sets the save status of the QUARETRA12
''' form. Each test loads the main form first, and the dialog test arms a click before every modal
''' ShowDialog call.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormStartsWithDataFolderAndInventory()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Assert.True(Directory.Exists(f.tDataDirectoryData.Text))
                   Assert.Contains("\data\", f.tDataDirectoryData.Text)
                   Assert.True(f.cInventory.Items.Count > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub IncompleteListChoiceSetsTheCallingFormsSaveStatus()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.QUARETRA9or12 = "QUARETRA12"
                   Dim q12 = LansaZo.My.MyProject.Forms.fQUARETRA12
                   Dim dlg = LansaZo.My.MyProject.Forms.fErrorNotComplete
                   dlg.ListBox1.Items.Clear()
                   dlg.ListBox1.Items.Add("Evaluator Field")
                   q12.oSaveStatus = 1
                   ' The click is armed before ShowDialog because ShowDialog blocks until the
                   ' dialog closes, so the timer presses the button from inside the modal loop.
                   Ui.OnForm(Function(x) x Is dlg, Sub(x) dlg.butPart.PerformClick())
                   dlg.ShowDialog()
                   Assert.Equal(2, q12.oSaveStatus)
                   Assert.Equal(1, dlg.ListBox1.Items.Count)
                   ' The same dialog instance is reused; Back is expected to reset the status from
                   ' 2 to 0.
                   Ui.OnForm(Function(x) x Is dlg, Sub(x) dlg.butBack.PerformClick())
                   dlg.ShowDialog()
                   Assert.Equal(0, q12.oSaveStatus)
               End Sub)
    End Sub
End Class
