' Windows are shown one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class EditToolWindowTests

    <Fact>
    Public Sub ShownWindowTakesItsFirstChildControlsText()
        ' The window's caption is expected to be "Airway", the text of the first control added,
        ' not "Fan" from the later TextBox.
        Using window As New Global.VVentsimConnect.EditToolWindow()
            window.Controls.Add(New Label With {.Text = "Airway"})
            window.Controls.Add(New TextBox With {.Text = "Fan"})
            window.Show()
            ' Pumps messages so the window's show handling runs before the caption is read.
            Application.DoEvents()
            Assert.Equal("Airway", window.Text)
        End Using
    End Sub
End Class
