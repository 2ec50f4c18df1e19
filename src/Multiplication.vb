''' <summary>
''' A menu form for picking a times table: each label's Click handler opens one separate times-table
''' form through its default instance, and nothing else is shared between the handlers. When this
''' form loads it fills the screen and closes the TimesTablesChart form, so opening this menu takes
''' the place of the chart instead of sitting beside it.
''' </summary>
Public Class Multiplication

    ''' <summary>
    ''' The label numbers don't match the form numbers, so check the Handles clause before editing:
    ''' Label3 opens TimesTable4, and Label2 opens TimesTables3.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        TimesTable4.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        TimesTables3.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        TimesTables5.Show()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        TimesTables6.Show()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        TimesTables11.Show()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        TimesTables7.Show()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        TimesTables8.Show()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        TimesTables9.Show()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        TimesTables10.Show()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        TimesTables12.Show()
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        TimesTables13.Show()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        TimesTables14.Show()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        TimesTables15.Show()
    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        TimesTables16.Show()
    End Sub

    ''' <summary>
    ''' Label8 opens TimesTables17, not TimesTables8; TimesTables8 is opened by Label7.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        TimesTables17.Show()
    End Sub

    ''' <summary>
    ''' Runs before the form is first shown.
    ''' </summary>
    Private Sub Multiplication_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized

        ' TimesTablesChart is reached through its default instance, so this closes the chart form
        ' this menu replaces.
        TimesTablesChart.Close()
    End Sub
End Class
