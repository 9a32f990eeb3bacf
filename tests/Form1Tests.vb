''' <summary>
''' Each test shows a new Form1, clicks one named button through PerformClick, and then checks
''' either the colours of the form and its four named controls or that the form was disposed.
''' </summary>
Public Class Form1Tests

    Private Shared Function Click(form As Form1, button As String) As Form1
        ' The form must be shown first, because PerformClick raises Click only when the button can
        ' be selected.
        form.Show()
        CType(form.Controls(button), System.Windows.Forms.Button).PerformClick()
        Return form
    End Function

    Private Shared Sub AssertColours(form As Form1, back As Color, fore As Color, formBack As Color)
        Assert.Equal(formBack, form.BackColor)
        For Each name In {"lblGreet", "btnWarm", "btnCool", "btnStop"}
            Assert.Equal(back, form.Controls(name).BackColor)
            Assert.Equal(fore, form.Controls(name).ForeColor)
        Next
    End Sub

    <Fact>
    Public Sub WarmColoursMakeControlsPinkOnRed()
        Using form = Click(New Form1, "btnWarm")
            AssertColours(form, Color.Pink, Color.Red, Color.Red)
        End Using
    End Sub

    <Fact>
    Public Sub CoolColoursMakeControlsAquaOnBlue()
        Using form = Click(New Form1, "btnCool")
            AssertColours(form, Color.Aqua, Color.Blue, Color.Blue)
        End Using
    End Sub

    <Fact>
    Public Sub StopClosesTheForm()
        ' There is no Using block here because closing a shown modeless form disposes it, and
        ' IsDisposed is what the test checks.
        Dim form = Click(New Form1, "btnStop")
        Assert.True(form.IsDisposed)
    End Sub

End Class
