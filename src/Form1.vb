''' <summary>
''' A minimal web browser window in which WebBrowser1 shows pages: the address in TextBox1 is loaded
''' when the form opens and whenever Button1 or ProgressBar1 is clicked. Other buttons refresh the
''' page, step back or forward through its history, or open a fixed home page, and a menu item
''' prints the page.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(TextBox1.Text) 'programindítéskor beírja a címet

    End Sub

    ''' <summary>
    ''' Reloads the page already shown and does not read TextBox1 again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' Does nothing when there is no earlier page in the history.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub TimesNyomdaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesNyomdaToolStripMenuItem.Click
        WebBrowser1.Print()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        WebBrowser1.Navigate("http://www.game-portal.example/home") 'billentyűt billgetve beírja a címet

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Clicking the progress bar does the same as Button1.
    ''' </summary>
    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub
End Class
