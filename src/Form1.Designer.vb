Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnWarm As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents lblGreet As System.Windows.Forms.Label
    Friend WithEvents btnCool As System.Windows.Forms.Button

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.btnWarm = New System.Windows.Forms.Button
        Me.lblGreet = New System.Windows.Forms.Label
        Me.btnCool = New System.Windows.Forms.Button
        Me.btnStop = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnWarm
        '
        Me.btnWarm.Location = New System.Drawing.Point(50, 170)
        Me.btnWarm.Name = "btnWarm"
        Me.btnWarm.Size = New System.Drawing.Size(164, 32)
        Me.btnWarm.TabIndex = 1
        Me.btnWarm.Text = "Warm colors"
        '
        'lblGreet
        '
        Me.lblGreet.Location = New System.Drawing.Point(50, 34)
        Me.lblGreet.Name = "lblGreet"
        Me.lblGreet.Size = New System.Drawing.Size(164, 24)
        Me.lblGreet.TabIndex = 2
        Me.lblGreet.Text = "Hello, my friend!"
        '
        'btnCool
        '
        Me.btnCool.Location = New System.Drawing.Point(50, 226)
        Me.btnCool.Name = "btnCool"
        Me.btnCool.Size = New System.Drawing.Size(164, 32)
        Me.btnCool.TabIndex = 3
        Me.btnCool.Text = "Cool colors"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(50, 282)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(164, 32)
        Me.btnStop.TabIndex = 4
        Me.btnStop.Text = "Stop execution"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(264, 349)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnStop, Me.btnCool, Me.lblGreet, Me.btnWarm})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Multi-instruction event handlers"
        Me.ResumeLayout(False)

    End Sub

End Class
