Imports System.Drawing
Imports Xunit

''' <summary>
''' Fixed sizes fix the expected numbers: a 400 wide window should give the text box and OK button
''' 370 each, which is 30 less than the window.
''' </summary>
Public Class Form5Tests

    <Fact>
    Public Sub ResizeFitsTextBoxAndOkButtonToTheWindow()
        Using window As New Global.WinCT_Counting.Form5()
            window.Size = New Size(400, 300)
            Assert.Equal(370, window.ErrorText1.Width)
            Assert.Equal(230, window.ErrorText1.Height)
            Assert.Equal(370, window.Command1.Width)
            ' The OK button is expected to sit directly below the text box, with no gap or
            ' overlap.
            Assert.Equal(window.ErrorText1.Bottom, window.Command1.Top)

            ' The window accepts a height of 60, yet the text box is expected to keep its 230
            ' height, with the button still right below it.
            window.Height = 60
            Assert.Equal(60, window.Height)
            Assert.Equal(230, window.ErrorText1.Height)
            Assert.Equal(window.ErrorText1.Bottom, window.Command1.Top)
        End Using
    End Sub
End Class
