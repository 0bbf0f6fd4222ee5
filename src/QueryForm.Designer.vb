<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryForm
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
        Me.InputLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.QueryText = New System.Windows.Forms.TextBox()
        Me.InputLayout.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputLayout
        '
        Me.InputLayout.ColumnCount = 2
        Me.InputLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.InputLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.InputLayout.Controls.Add(Me.OkButton, 1, 0)
        Me.InputLayout.Controls.Add(Me.QueryText, 0, 0)
        Me.InputLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputLayout.Location = New System.Drawing.Point(0, 0)
        Me.InputLayout.Name = "InputLayout"
        Me.InputLayout.RowCount = 1
        Me.InputLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.InputLayout.Size = New System.Drawing.Size(561, 89)
        Me.InputLayout.TabIndex = 5
        '
        'OkButton
        '
        Me.OkButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OkButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OkButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkButton.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.OkButton.ForeColor = System.Drawing.Color.White
        Me.OkButton.Image = Global.App.ImageAssets.ImageResources.BitmapResource59()
        Me.OkButton.Location = New System.Drawing.Point(504, 3)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(54, 83)
        Me.OkButton.TabIndex = 15
        Me.OkButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OkButton.UseVisualStyleBackColor = False
        '
        'QueryText
        '
        Me.QueryText.BackColor = System.Drawing.SystemColors.Info
        Me.QueryText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QueryText.Location = New System.Drawing.Point(3, 3)
        Me.QueryText.Multiline = True
        Me.QueryText.Name = "QueryText"
        Me.QueryText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.QueryText.Size = New System.Drawing.Size(495, 83)
        Me.QueryText.TabIndex = 14
        '
        'QueryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 89)
        Me.Controls.Add(Me.InputLayout)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QueryForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Query Code"
        Me.InputLayout.ResumeLayout(False)
        Me.InputLayout.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents InputLayout As TableLayoutPanel
    Friend WithEvents QueryText As TextBox
    Friend WithEvents OkButton As Button
End Class
