Partial Public Class frmSQLdiff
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
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCI As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents txtMajor As System.Windows.Forms.TextBox
    Friend WithEvents lblMajor As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtIdno As System.Windows.Forms.TextBox
    Friend WithEvents lblIdno As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnLast = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnFirst = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCI = New System.Windows.Forms.Button()
        Me.btnAll = New System.Windows.Forms.Button()
        Me.txtMajor = New System.Windows.Forms.TextBox()
        Me.lblMajor = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtIdno = New System.Windows.Forms.TextBox()
        Me.lblIdno = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(222, 217)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(56, 32)
        Me.btnLast.TabIndex = 23
        Me.btnLast.Text = "Last"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(158, 217)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(56, 32)
        Me.btnPrevious.TabIndex = 22
        Me.btnPrevious.Text = "Previous"
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(30, 217)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(56, 32)
        Me.btnFirst.TabIndex = 21
        Me.btnFirst.Text = "First"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(94, 217)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(56, 32)
        Me.btnNext.TabIndex = 20
        Me.btnNext.Text = "Next"
        '
        'btnCI
        '
        Me.btnCI.Location = New System.Drawing.Point(174, 161)
        Me.btnCI.Name = "btnCI"
        Me.btnCI.Size = New System.Drawing.Size(88, 32)
        Me.btnCI.TabIndex = 19
        Me.btnCI.Text = "CI Students"
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(30, 161)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(96, 32)
        Me.btnAll.TabIndex = 18
        Me.btnAll.Text = "All Students"
        '
        'txtMajor
        '
        Me.txtMajor.Location = New System.Drawing.Point(102, 81)
        Me.txtMajor.Name = "txtMajor"
        Me.txtMajor.Size = New System.Drawing.Size(72, 20)
        Me.txtMajor.TabIndex = 17
        Me.txtMajor.Text = ""
        '
        'lblMajor
        '
        Me.lblMajor.Location = New System.Drawing.Point(14, 81)
        Me.lblMajor.Name = "lblMajor"
        Me.lblMajor.Size = New System.Drawing.Size(80, 32)
        Me.lblMajor.TabIndex = 16
        Me.lblMajor.Text = "Major:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(102, 49)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(176, 20)
        Me.txtName.TabIndex = 15
        Me.txtName.Text = ""
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(14, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(80, 32)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "Name:"
        '
        'txtIdno
        '
        Me.txtIdno.Location = New System.Drawing.Point(102, 17)
        Me.txtIdno.Name = "txtIdno"
        Me.txtIdno.Size = New System.Drawing.Size(88, 20)
        Me.txtIdno.TabIndex = 13
        Me.txtIdno.Text = ""
        '
        'lblIdno
        '
        Me.lblIdno.Location = New System.Drawing.Point(14, 25)
        Me.lblIdno.Name = "lblIdno"
        Me.lblIdno.Size = New System.Drawing.Size(80, 24)
        Me.lblIdno.TabIndex = 12
        Me.lblIdno.Text = "Idno:"
        '
        'frmSQLdiff
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.btnLast)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnFirst)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCI)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.txtMajor)
        Me.Controls.Add(Me.lblMajor)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtIdno)
        Me.Controls.Add(Me.lblIdno)
        Me.Name = "frmSQLdiff"
        Me.Text = "SQL diff code"
        Me.ResumeLayout(False)

    End Sub

End Class
