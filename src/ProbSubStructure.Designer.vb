<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProbSubStructure
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProbSubStructure))
        Me.OffspringListBox = New System.Windows.Forms.ListBox
        Me.ComputeButton = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'OffspringListBox
        '
        Me.OffspringListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffspringListBox.FormattingEnabled = True
        Me.OffspringListBox.ItemHeight = 16
        Me.OffspringListBox.Location = New System.Drawing.Point(20, 38)
        Me.OffspringListBox.Name = "OffspringListBox"
        Me.OffspringListBox.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.OffspringListBox.Size = New System.Drawing.Size(191, 276)
        Me.OffspringListBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.OffspringListBox, "Select a set of 2 or more offspring to determine the sub-structures with probabili" & _
                "ties")
        '
        'ComputeButton
        '
        Me.ComputeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComputeButton.Location = New System.Drawing.Point(20, 367)
        Me.ComputeButton.Name = "ComputeButton"
        Me.ComputeButton.Size = New System.Drawing.Size(191, 30)
        Me.ComputeButton.TabIndex = 3
        Me.ComputeButton.Text = "Compute Probability"
        Me.ToolTip1.SetToolTip(Me.ComputeButton, "Compute the probability of each sub-structure among the set of selected offspring")
        Me.ComputeButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(233, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(882, 556)
        Me.TextBox1.TabIndex = 4
        '
        'ProbSubStructure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 556)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComputeButton)
        Me.Controls.Add(Me.OffspringListBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ProbSubStructure"
        Me.Text = "ProbSubStructure"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OffspringListBox As System.Windows.Forms.ListBox
    Friend WithEvents ComputeButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
