Partial Class Form1
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents lblOut1 As System.Windows.Forms.Label
    Friend WithEvents lblOut2 As System.Windows.Forms.Label
    Friend WithEvents lblOut3 As System.Windows.Forms.Label
    Friend WithEvents btnNice As System.Windows.Forms.Button
    Friend WithEvents btnNasty As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblOut1 = New System.Windows.Forms.Label
        Me.lblOut2 = New System.Windows.Forms.Label
        Me.lblOut3 = New System.Windows.Forms.Label
        Me.btnNice = New System.Windows.Forms.Button
        Me.btnNasty = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblOut1
        '
        Me.lblOut1.Location = New System.Drawing.Point(64, 293)
        Me.lblOut1.Name = "lblOut1"
        Me.lblOut1.Size = New System.Drawing.Size(384, 40)
        Me.lblOut1.TabIndex = 2
        '
        'lblOut2
        '
        Me.lblOut2.Location = New System.Drawing.Point(64, 365)
        Me.lblOut2.Name = "lblOut2"
        Me.lblOut2.Size = New System.Drawing.Size(384, 40)
        Me.lblOut2.TabIndex = 4
        '
        'lblOut3
        '
        Me.lblOut3.Location = New System.Drawing.Point(64, 437)
        Me.lblOut3.Name = "lblOut3"
        Me.lblOut3.Size = New System.Drawing.Size(384, 32)
        Me.lblOut3.TabIndex = 5
        '
        'btnNice
        '
        Me.btnNice.Location = New System.Drawing.Point(72, 85)
        Me.btnNice.Name = "btnNice"
        Me.btnNice.Size = New System.Drawing.Size(160, 120)
        Me.btnNice.TabIndex = 6
        Me.btnNice.Text = "Click if you are nice."
        '
        'btnNasty
        '
        Me.btnNasty.Location = New System.Drawing.Point(280, 85)
        Me.btnNasty.Name = "btnNasty"
        Me.btnNasty.Size = New System.Drawing.Size(160, 120)
        Me.btnNasty.TabIndex = 7
        Me.btnNasty.Text = "Click if you are nasty."
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(11, 27)
        Me.ClientSize = New System.Drawing.Size(512, 555)
        Me.Controls.Add(Me.btnNasty)
        Me.Controls.Add(Me.btnNice)
        Me.Controls.Add(Me.lblOut3)
        Me.Controls.Add(Me.lblOut2)
        Me.Controls.Add(Me.lblOut1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Multiple assignment statements"
        Me.ResumeLayout(False)

    End Sub

End Class
