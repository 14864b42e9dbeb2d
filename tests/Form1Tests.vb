Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub StartShowsStringVariablesWindow()
        Dim shown As String = Nothing
        Dim closeFirstForm As EventHandler =
            Sub(sender, e)
                ' Runs on the first idle tick once the entry point's message loop is up, recording
                ' the first open form's type name and caption, then closing it so the invoked
                ' entry point can return.
                If Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0).GetType().FullName & ": " & Application.OpenForms(0).Text
                    Application.OpenForms(0).Close()
                End If
            End Sub
        AddHandler Application.Idle, closeFirstForm
        Try
            ' Invokes the assembly's entry point with no arguments, which runs the app's startup
            ' code on the test thread until the form is closed.
            GetType(stringPermutation.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Detaching in Finally keeps the handler from firing in later tests even if startup
            ' throws.
            RemoveHandler Application.Idle, closeFirstForm
        End Try
        Assert.Equal("stringPermutation.Form1: String variables", shown)
    End Sub

    <Fact>
    Public Sub ClickShowsAllSixOrders()
        Using form As New stringPermutation.Form1()
            form.Show()
            form.Controls("txtN1").Text = "Ann"
            form.Controls("txtN2").Text = "Bo"
            form.Controls("txtN3").Text = "Cy"
            CType(form.Controls("Button1"), Button).PerformClick()
            Dim labels = {"lblp1", "lblp2", "lblp3", "lblp4", "lblp5", "lblp6"}
            Dim expected = {"Ann Bo Cy", "Ann Cy Bo", "Bo Ann Cy", "Bo Cy Ann", "Cy Ann Bo", "Cy Bo Ann"}
            ' Labels are read in lblp1 to lblp6 order, so each label is pinned to one permutation;
            ' lblp2, for example, must show first, third, second.
            Assert.Equal(expected, Array.ConvertAll(labels, Function(name) form.Controls(name).Text))
        End Using
    End Sub
End Class
