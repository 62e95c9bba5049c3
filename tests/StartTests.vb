''' <summary>
''' Starts the real application, then uses an idle handler to inspect and toggle the main form's
''' checkboxes and close it. The test passes if Pro was disabled and the automatic setting ended up
''' flipped.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ClosingTheWindowSavesAChangedSetting()
        Dim before As Boolean = New Global.My.MySettings().automatic
        Dim proEnabled As Boolean = True
        Dim onIdle As EventHandler = Nothing
        ' Removes itself first, so it runs only on the first idle.
        onIdle = Sub()
                     RemoveHandler Application.Idle, onIdle
                     Dim form As Form1 = Application.OpenForms(0)
                     proEnabled = form.ProCheckBox.Enabled
                     form.AutomaticCheckBox.Checked = Not form.AutomaticCheckBox.Checked
                     form.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        ' Blocks until the form closes.
        Global.My.MyApplication.Main(New String() {})
        Assert.False(proEnabled)
        Assert.Equal(Not before, New Global.My.MySettings().automatic)
    End Sub
End Class
