Partial Public Class TimesTablesChart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler here builds one speech voice and reads one fixed phrase. The phrase is the
    ''' only place that ties a button to its fact, because button numbers do not follow chart order:
    ''' Button128 reads 5 times 2 and Button26 reads 5 times 12.
    ''' </summary>
    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        'This code makes the computer say what it says
        Dim phrase As String
        ' The voice is typed As Object, so Speak is looked up only at run time; this needs Option
        ' Strict Off, and a misspelt member name fails only when the button is clicked.
        Dim voice As Object
        ' CreateObject finds the voice by its registered name when the button is clicked; if
        ' speech is not installed it throws, and the exception leaves the click event.
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 2 = 10"
        ' Speak with no flags waits until the voice has finished, so the form stops answering
        ' until then; a click made meanwhile is handled afterwards with a new voice.
        voice.Speak(phrase)
    End Sub
    ''' <summary>
    ''' Handles Button113.Click joins this handler to its cell, as every cell's handler is joined to
    ''' its own button.
    ''' </summary>
    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 3 = 15"
        voice.Speak(phrase)
    End Sub
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 4 = 20"
        voice.Speak(phrase)
    End Sub
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 5 = 25"
        voice.Speak(phrase)
    End Sub
    ''' <summary>
    ''' Handles Button44.Click connects this method by itself whenever the WithEvents field Button44
    ''' is given a button.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 6 = 30"
        voice.Speak(phrase)
    End Sub
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 7 = 35"
        voice.Speak(phrase)
    End Sub
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 8 = 40"
        voice.Speak(phrase)
    End Sub
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 9 = 45"
        voice.Speak(phrase)
    End Sub
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 10 = 50"
        voice.Speak(phrase)
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 11 = 55"
        ' The spoken words match the chart cell only if both use the same factors; 7 times 11
        ' gives 77 here.
        voice.Speak(phrase)
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "5 times 12 = 60"
        voice.Speak(phrase)
    End Sub
    Private Sub Button127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button127.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        ' Each click makes a new voice, so nothing from an earlier click, such as its speed or
        ' chosen voice, carries over.
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 2 = 12"
        voice.Speak(phrase)
    End Sub
    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 3 = 18"
        voice.Speak(phrase)
    End Sub
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 4 = 24"
        voice.Speak(phrase)
    End Sub
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 5 = 30"
        voice.Speak(phrase)
    End Sub
    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 6 = 36"
        voice.Speak(phrase)
    End Sub
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 7 = 42"
        voice.Speak(phrase)
    End Sub
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 8 = 48"
        voice.Speak(phrase)
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 9 = 54"
        voice.Speak(phrase)
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 10 = 60"
        voice.Speak(phrase)
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 11 = 66"
        voice.Speak(phrase)
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "6 times 12 = 72"
        voice.Speak(phrase)
    End Sub
    ''' <summary>
    ''' Button2 reads 7 times 2 while its neighbours in the chart have numbers above 100, so a
    ''' button's number says nothing about its row or column.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 2 = 14"
        voice.Speak(phrase)
    End Sub
    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 3 = 21"
        voice.Speak(phrase)
    End Sub
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 4 = 28"
        voice.Speak(phrase)
    End Sub
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 5 = 35"
        voice.Speak(phrase)
    End Sub
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 6 = 42"
        voice.Speak(phrase)
    End Sub
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 7 = 49"
        voice.Speak(phrase)
    End Sub
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 8 = 56"
        voice.Speak(phrase)
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 9 = 63"
        voice.Speak(phrase)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 10 = 70"
        voice.Speak(phrase)
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 11 = 77"
        voice.Speak(phrase)
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "7 times 12 = 84"
        ' The 7 times table ends at 12, like the 5 and 6 tables, so every row here covers 2 to 12.
        voice.Speak(phrase)
    End Sub
    ''' <summary>
    ''' Only 8 times 2, 3 and 4 are read in this part; each result is still 8 multiplied by the
    ''' second number, for example 8 times 3 gives 24.
    ''' </summary>
    Private Sub Button125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button125.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "8 times 2 = 16"
        voice.Speak(phrase)
    End Sub
    Private Sub Button116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "8 times 3 = 24"
        voice.Speak(phrase)
    End Sub
    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        'This code makes the computer say what it says
        Dim phrase As String
        Dim voice As Object
        voice = CreateObject("Sapi.Spvoice")
        '---Read the string---
        phrase = "8 times 4 = 32"
        voice.Speak(phrase)
    End Sub
End Class
