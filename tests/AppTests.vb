Public Class AppTests

    <Fact>
    Public Sub StartOpensForm1AndSavesSettingsWhenItCloses()
        Dim opened As System.Windows.Forms.Form = Nothing
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        AddHandler System.Windows.Forms.Application.Idle,
            Sub()
                If opened Is Nothing Then
                    opened = My.Application.OpenForms(0)
                    opened.Close()
                End If
            End Sub
        My.Application.Run(New String() {})
        Assert.IsType(Of Form1)(opened)
        Assert.True(saved)
    End Sub

End Class
