<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.txtVBMax = New System.Windows.Forms.TextBox
        Me.txtOurMax = New System.Windows.Forms.TextBox
        Me.btnFindMaxes = New System.Windows.Forms.Button
        Me.lblOurMax = New System.Windows.Forms.Label
        Me.lblVBMax = New System.Windows.Forms.Label
        Me.btnAddNumber = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtVBMax
        '
        Me.txtVBMax.Enabled = False
        Me.txtVBMax.Location = New System.Drawing.Point(69, 13)
        Me.txtVBMax.Name = "txtVBMax"
        Me.txtVBMax.Size = New System.Drawing.Size(100, 20)
        Me.txtVBMax.TabIndex = 9
        '
        'txtOurMax
        '
        Me.txtOurMax.Enabled = False
        Me.txtOurMax.Location = New System.Drawing.Point(69, 47)
        Me.txtOurMax.Name = "txtOurMax"
        Me.txtOurMax.Size = New System.Drawing.Size(100, 20)
        Me.txtOurMax.TabIndex = 8
        '
        'btnFindMaxes
        '
        Me.btnFindMaxes.Location = New System.Drawing.Point(22, 79)
        Me.btnFindMaxes.Name = "btnFindMaxes"
        Me.btnFindMaxes.Size = New System.Drawing.Size(147, 23)
        Me.btnFindMaxes.TabIndex = 7
        Me.btnFindMaxes.Text = "Find Maxes"
        Me.btnFindMaxes.UseVisualStyleBackColor = True
        '
        'lblOurMax
        '
        Me.lblOurMax.AutoSize = True
        Me.lblOurMax.Location = New System.Drawing.Point(19, 50)
        Me.lblOurMax.Name = "lblOurMax"
        Me.lblOurMax.Size = New System.Drawing.Size(47, 13)
        Me.lblOurMax.TabIndex = 6
        Me.lblOurMax.Text = "Our Max"
        '
        'lblVBMax
        '
        Me.lblVBMax.AutoSize = True
        Me.lblVBMax.Location = New System.Drawing.Point(19, 16)
        Me.lblVBMax.Name = "lblVBMax"
        Me.lblVBMax.Size = New System.Drawing.Size(44, 13)
        Me.lblVBMax.TabIndex = 5
        Me.lblVBMax.Text = "VB Max"
        '
        'btnAddNumber
        '
        Me.btnAddNumber.Location = New System.Drawing.Point(22, 108)
        Me.btnAddNumber.Name = "btnAddNumber"
        Me.btnAddNumber.Size = New System.Drawing.Size(147, 23)
        Me.btnAddNumber.TabIndex = 10
        Me.btnAddNumber.Text = "Add Number"
        Me.btnAddNumber.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(189, 144)
        Me.Controls.Add(Me.btnAddNumber)
        Me.Controls.Add(Me.txtVBMax)
        Me.Controls.Add(Me.txtOurMax)
        Me.Controls.Add(Me.btnFindMaxes)
        Me.Controls.Add(Me.lblOurMax)
        Me.Controls.Add(Me.lblVBMax)
        Me.Name = "frmMain"
        Me.Text = "Array Example 3"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVBMax As System.Windows.Forms.TextBox
    Friend WithEvents txtOurMax As System.Windows.Forms.TextBox
    Friend WithEvents btnFindMaxes As System.Windows.Forms.Button
    Friend WithEvents lblOurMax As System.Windows.Forms.Label
    Friend WithEvents lblVBMax As System.Windows.Forms.Label
    Friend WithEvents btnAddNumber As System.Windows.Forms.Button

End Class
