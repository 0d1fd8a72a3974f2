Partial Class frm2grids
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
    Friend WithEvents grdDonor As System.Windows.Forms.DataGrid
    Friend WithEvents grdDonation As System.Windows.Forms.DataGrid
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grdDonor = New System.Windows.Forms.DataGrid()
        Me.grdDonation = New System.Windows.Forms.DataGrid()
        Me.btnProcess = New System.Windows.Forms.Button()
        CType(Me.grdDonor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDonation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdDonor
        '
        Me.grdDonor.DataMember = ""
        Me.grdDonor.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDonor.Location = New System.Drawing.Point(16, 8)
        Me.grdDonor.Name = "grdDonor"
        Me.grdDonor.Size = New System.Drawing.Size(248, 248)
        Me.grdDonor.TabIndex = 0
        '
        'grdDonation
        '
        Me.grdDonation.DataMember = ""
        Me.grdDonation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDonation.Location = New System.Drawing.Point(312, 16)
        Me.grdDonation.Name = "grdDonation"
        Me.grdDonation.Size = New System.Drawing.Size(264, 240)
        Me.grdDonation.TabIndex = 1
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(280, 56)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(16, 144)
        Me.btnProcess.TabIndex = 2
        Me.btnProcess.Text = "Process"
        '
        'frm2grids
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(584, 266)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.grdDonation)
        Me.Controls.Add(Me.grdDonor)
        Me.Name = "frm2grids"
        Me.Text = "2 Grids"
        CType(Me.grdDonor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDonation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
