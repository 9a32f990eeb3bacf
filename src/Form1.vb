''' <summary>
''' Runs a single window whose warm and cool buttons recolour the greeting label, all three buttons
''' and the form background, and whose stop button closes it.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Shared Sub Main()
        ' Application.Run blocks until this form closes, so Main returns only after btnStop is
        ' clicked or the window is otherwise closed.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub

    Private Sub btnWarm_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnWarm.Click

        ' Each control gets red text on pink, and the form turns red.
        lblGreet.BackColor = Color.Pink
        btnWarm.BackColor = Color.Pink
        btnCool.BackColor = Color.Pink
        lblGreet.ForeColor = Color.Red
        btnWarm.ForeColor = Color.Red
        btnCool.ForeColor = Color.Red
        btnStop.BackColor = Color.Pink
        btnStop.ForeColor = Color.Red
        Me.BackColor = Color.Red
    End Sub

    Private Sub btnCool_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnCool.Click

        ' Same nine assignments as btnWarm_Click, with aqua and blue, so any recoloured control
        ' must be added to both handlers.
        lblGreet.BackColor = Color.Aqua
        btnWarm.BackColor = Color.Aqua
        btnCool.BackColor = Color.Aqua
        lblGreet.ForeColor = Color.Blue
        btnWarm.ForeColor = Color.Blue
        btnCool.ForeColor = Color.Blue
        btnStop.BackColor = Color.Aqua
        btnStop.ForeColor = Color.Blue
        Me.BackColor = Color.Blue
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnStop.Click

        ' Closing the form passed to Application.Run ends the message loop and the program.
        Me.Close()

    End Sub

End Class
