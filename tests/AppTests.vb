''' <summary>
''' Checks that starting the application opens a Form1 window and raises the settings-saving event
''' once that window closes, and that every listed embedded resource loads as a bitmap.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub StartOpensForm1AndSavesSettingsWhenItCloses()
        Dim opened As System.Windows.Forms.Form = Nothing
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        AddHandler System.Windows.Forms.Application.Idle,
            Sub()
                ' Idle fires repeatedly, so this Nothing check lets only the first idle pass
                ' capture and close the open form.
                If opened Is Nothing Then
                    opened = My.Application.OpenForms(0)
                    opened.Close()
                End If
            End Sub
        ' Run blocks until the application exits, so the assertions below see the final values.
        My.Application.Run(New String() {})
        Assert.IsType(Of Form1)(opened)
        Assert.True(saved)
    End Sub

    <Fact>
    Public Sub EachResourceIsABitmap()
        For Each image In {My.Resources._1354014779_Close_Box_Red, My.Resources._1354015589_gnome_help,
                My.Resources._1354015827_edit_clear, My.Resources._1358292412_stock_cell_phone,
                My.Resources._1358292528_clean, My.Resources._1358292597_system_restart,
                My.Resources._1358292698_interact, My.Resources._92197711, My.Resources.Info_Box_Blue__1_}
            Assert.IsType(Of System.Drawing.Bitmap)(image)
        Next
    End Sub
End Class
