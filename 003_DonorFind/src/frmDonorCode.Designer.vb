Partial Class frmDonorCode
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
    Friend WithEvents lblDonor As System.Windows.Forms.Label
    Friend WithEvents txtDIdno As System.Windows.Forms.TextBox
    Friend WithEvents txtDName As System.Windows.Forms.TextBox
    Friend WithEvents btnReadNext As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblDonor = New System.Windows.Forms.Label
        Me.txtDIdno = New System.Windows.Forms.TextBox
        Me.txtDName = New System.Windows.Forms.TextBox
        Me.btnReadNext = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblDonor
        '
        Me.lblDonor.Location = New System.Drawing.Point(16, 16)
        Me.lblDonor.Name = "lblDonor"
        Me.lblDonor.Size = New System.Drawing.Size(40, 23)
        Me.lblDonor.TabIndex = 0
        Me.lblDonor.Text = "Donor:"
        '
        'txtDIdno
        '
        Me.txtDIdno.Location = New System.Drawing.Point(72, 16)
        Me.txtDIdno.Name = "txtDIdno"
        Me.txtDIdno.TabIndex = 1
        Me.txtDIdno.Text = ""
        '
        'txtDName
        '
        Me.txtDName.Location = New System.Drawing.Point(72, 40)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.Size = New System.Drawing.Size(136, 20)
        Me.txtDName.TabIndex = 2
        Me.txtDName.Text = ""
        '
        'btnReadNext
        '
        Me.btnReadNext.Location = New System.Drawing.Point(88, 112)
        Me.btnReadNext.Name = "btnReadNext"
        Me.btnReadNext.TabIndex = 3
        Me.btnReadNext.Text = "Read Next"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(88, 144)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.TabIndex = 4
        Me.btnFind.Text = "Find"
        '
        'frmDonorCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnReadNext)
        Me.Controls.Add(Me.txtDName)
        Me.Controls.Add(Me.txtDIdno)
        Me.Controls.Add(Me.lblDonor)
        Me.Name = "frmDonorCode"
        Me.Text = "Donor Code"
        Me.ResumeLayout(False)

    End Sub

End Class
