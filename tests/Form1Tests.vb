Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

' Shows the real Form1, clicks its buttons and reads its boxes and label, as a user would.
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        ' PerformClick only raises Click on a button that can be selected, so the form must be
        ' shown before any test clicks.
        form.Show()
        Return form
    End Function

    Private Shared Sub ClickButton(form As Form, name As String, times As Integer)
        For i = 1 To times
            ' Looks the control up by its Name among the form's top-level controls only, so each
            ' click goes through the button's own Click handler.
            DirectCast(form.Controls(name), Button).PerformClick()
        Next
    End Sub

    Private Shared Sub AssertShows(form As Form, character As String, index As String)
        ' Every check also requires the top box to read the phrase again, including after a test
        ' has emptied it.
        Assert.Equal("Hola mundo", form.Controls("txt_entrada").Text)
        Assert.Equal(character, form.Controls("txt_cadena").Text)
        Assert.Equal(index, form.Controls("Label1").Text)
    End Sub

    <Fact>
    Public Sub OpensOnThePhraseItsFirstCharacterAndIndexZero()
        Using form = ShownForm()
            AssertShows(form, "H", "0")
        End Using
    End Sub

    <Fact>
    Public Sub ConvertirPlusStepsForwardAndStaysAtTheLastIndex()
        Using form = ShownForm()
            ClickButton(form, "btn_converter", 1)
            AssertShows(form, "o", "1")
            ' From index 1, twelve more clicks would reach 13, but "Hola mundo" ends at index 9,
            ' whose character is "o".
            ClickButton(form, "btn_converter", 12)
            AssertShows(form, "o", "9")
        End Using
    End Sub

    <Fact>
    Public Sub ConvertirMinusStepsBackAndStaysAtIndexZeroPuttingBackAnEmptiedTopBox()
        Using form = ShownForm()
            ClickButton(form, "btn_converter", 3)
            ClickButton(form, "btn_converter2", 1)
            ' Three steps forward and one back leaves index 2, the "l".
            AssertShows(form, "l", "2")
            form.Controls("txt_entrada").Text = ""
            ' Five steps back from 2 would pass zero, so the index stops at 0.
            ClickButton(form, "btn_converter2", 5)
            AssertShows(form, "H", "0")
        End Using
    End Sub
End Class
