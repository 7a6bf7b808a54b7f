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
        Me.btnDisplay = New System.Windows.Forms.Button()
        Me.lstIValues = New System.Windows.Forms.ListBox()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.lblS = New System.Windows.Forms.Label()
        Me.lblN = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnDisplay
        '
        Me.btnDisplay.Location = New System.Drawing.Point(68, 89)
        Me.btnDisplay.Name = "btnDisplay"
        Me.btnDisplay.Size = New System.Drawing.Size(153, 30)
        Me.btnDisplay.TabIndex = 11
        Me.btnDisplay.Text = "Display Loop Iterations"
        Me.btnDisplay.UseVisualStyleBackColor = True
        '
        'lstIValues
        '
        Me.lstIValues.FormattingEnabled = True
        Me.lstIValues.Location = New System.Drawing.Point(108, 137)
        Me.lstIValues.Name = "lstIValues"
        Me.lstIValues.Size = New System.Drawing.Size(69, 355)
        Me.lstIValues.TabIndex = 10
        '
        'txtS
        '
        Me.txtS.Location = New System.Drawing.Point(108, 63)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(113, 20)
        Me.txtS.TabIndex = 1
        '
        'txtN
        '
        Me.txtN.Location = New System.Drawing.Point(108, 24)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(113, 20)
        Me.txtN.TabIndex = 0
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Location = New System.Drawing.Point(66, 66)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(15, 13)
        Me.lblS.TabIndex = 8
        Me.lblS.Text = "s:"
        '
        'lblN
        '
        Me.lblN.AutoSize = True
        Me.lblN.Location = New System.Drawing.Point(65, 31)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(16, 13)
        Me.lblN.TabIndex = 6
        Me.lblN.Text = "n:"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 508)
        Me.Controls.Add(Me.btnDisplay)
        Me.Controls.Add(Me.lstIValues)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.lblS)
        Me.Controls.Add(Me.lblN)
        Me.Name = "frmMain"
        Me.Text = "For...Next Loop Example 2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDisplay As System.Windows.Forms.Button
    Friend WithEvents lstIValues As System.Windows.Forms.ListBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents lblN As System.Windows.Forms.Label

End Class
