<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmADOtext
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DIdnoLabel As System.Windows.Forms.Label
        Dim DNameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmADOtext))
        Me.DonorDataSet = New TestADOtextbox.donorDataSet
        Me.Donor2000BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donor2000TableAdapter = New TestADOtextbox.donorDataSetTableAdapters.Donor2000TableAdapter
        Me.Donor2000BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.Donor2000BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.DIdnoTextBox = New System.Windows.Forms.TextBox
        Me.DNameTextBox = New System.Windows.Forms.TextBox
        DIdnoLabel = New System.Windows.Forms.Label
        DNameLabel = New System.Windows.Forms.Label
        CType(Me.DonorDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donor2000BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donor2000BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Donor2000BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DonorDataSet
        '
        Me.DonorDataSet.DataSetName = "donorDataSet"
        Me.DonorDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donor2000BindingSource
        '
        Me.Donor2000BindingSource.DataMember = "Donor2000"
        Me.Donor2000BindingSource.DataSource = Me.DonorDataSet
        '
        'Donor2000TableAdapter
        '
        Me.Donor2000TableAdapter.ClearBeforeFill = True
        '
        'Donor2000BindingNavigator
        '
        Me.Donor2000BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Donor2000BindingNavigator.BindingSource = Me.Donor2000BindingSource
        Me.Donor2000BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Donor2000BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Donor2000BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Donor2000BindingNavigatorSaveItem})
        Me.Donor2000BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Donor2000BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Donor2000BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Donor2000BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Donor2000BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Donor2000BindingNavigator.Name = "Donor2000BindingNavigator"
        Me.Donor2000BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Donor2000BindingNavigator.Size = New System.Drawing.Size(319, 25)
        Me.Donor2000BindingNavigator.TabIndex = 0
        Me.Donor2000BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Donor2000BindingNavigatorSaveItem
        '
        Me.Donor2000BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Donor2000BindingNavigatorSaveItem.Image = CType(resources.GetObject("Donor2000BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Donor2000BindingNavigatorSaveItem.Name = "Donor2000BindingNavigatorSaveItem"
        Me.Donor2000BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.Donor2000BindingNavigatorSaveItem.Text = "Save Data"
        '
        'DIdnoLabel
        '
        DIdnoLabel.AutoSize = True
        DIdnoLabel.Location = New System.Drawing.Point(27, 53)
        DIdnoLabel.Name = "DIdnoLabel"
        DIdnoLabel.Size = New System.Drawing.Size(39, 13)
        DIdnoLabel.TabIndex = 1
        DIdnoLabel.Text = "DIdno:"
        '
        'DIdnoTextBox
        '
        Me.DIdnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Donor2000BindingSource, "DIdno", True))
        Me.DIdnoTextBox.Location = New System.Drawing.Point(93, 46)
        Me.DIdnoTextBox.Name = "DIdnoTextBox"
        Me.DIdnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DIdnoTextBox.TabIndex = 2
        '
        'DNameLabel
        '
        DNameLabel.AutoSize = True
        DNameLabel.Location = New System.Drawing.Point(27, 87)
        DNameLabel.Name = "DNameLabel"
        DNameLabel.Size = New System.Drawing.Size(46, 13)
        DNameLabel.TabIndex = 3
        DNameLabel.Text = "DName:"
        '
        'DNameTextBox
        '
        Me.DNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Donor2000BindingSource, "DName", True))
        Me.DNameTextBox.Location = New System.Drawing.Point(93, 84)
        Me.DNameTextBox.Name = "DNameTextBox"
        Me.DNameTextBox.Size = New System.Drawing.Size(164, 20)
        Me.DNameTextBox.TabIndex = 4
        '
        'frmADOtext
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(319, 266)
        Me.Controls.Add(DNameLabel)
        Me.Controls.Add(Me.DNameTextBox)
        Me.Controls.Add(DIdnoLabel)
        Me.Controls.Add(Me.DIdnoTextBox)
        Me.Controls.Add(Me.Donor2000BindingNavigator)
        Me.Name = "frmADOtext"
        Me.Text = "Form1"
        CType(Me.DonorDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donor2000BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donor2000BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Donor2000BindingNavigator.ResumeLayout(False)
        Me.Donor2000BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DonorDataSet As TestADOtextbox.donorDataSet
    Friend WithEvents Donor2000BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Donor2000TableAdapter As TestADOtextbox.donorDataSetTableAdapters.Donor2000TableAdapter
    Friend WithEvents Donor2000BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Donor2000BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DIdnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DNameTextBox As System.Windows.Forms.TextBox

End Class
