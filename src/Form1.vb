Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Equal names give repeated lines, and an empty box still leaves its spaces, as in "Ann  Bo".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim n1 As String = txtN1.Text
        Dim n2 As String = txtN2.Text
        Dim n3 As String = txtN3.Text
        ' Each label gets one fixed order, so the six together cover all 3! = 6 orderings.
        lblp1.Text = n1 & " " & n2 & " " & n3
        lblp2.Text = n1 & " " & n3 & " " & n2
        lblp3.Text = n2 & " " & n1 & " " & n3
        lblp4.Text = n2 & " " & n3 & " " & n1
        lblp5.Text = n3 & " " & n1 & " " & n2
        lblp6.Text = n3 & " " & n2 & " " & n1
    End Sub
End Class
