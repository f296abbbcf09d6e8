''' <summary>
''' Fills the txtOutput text box with a fixed sentence chosen by whichever button is clicked, or
''' empties it through the clear button; that text is the only state the handlers share, so clicks
''' may come in any order.
''' </summary>
Public Class Form1

    Public Sub New()
        ' The base form must be constructed before InitializeComponent builds the controls whose
        ' events the handlers below receive.
        MyBase.New()

     InitializeComponent()

    End Sub

    ''' <summary>
    ''' Entry point: Application.Run blocks until this form closes, then the program exits.
    ''' </summary>
    Shared Sub Main()
  Application.Run(New Form1)
 End Sub


    Private Sub btnCute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCute.Click
     ' Assigning Text replaces rather than appends, so only the latest click's sentence shows.
     txtOutput.Text = "You are cute."
 End Sub


    Private Sub btnPretty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPretty.Click
        txtOutput.Text = "You are pretty."
    End Sub

    Private Sub btnUgly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUgly.Click
     txtOutput.Text = "You are ugly."
 End Sub


    Private Sub btnNice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNice.Click
        txtOutput.Text = "You are nice."
    End Sub

    Private Sub btnHandsome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHandsome.Click
        txtOutput.Text = "You are handsome."
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Leaves the box blank until another button writes to it.
        txtOutput.Text = ""
    End Sub
End Class
