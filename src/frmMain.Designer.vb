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
        Me.btnDesktopBackground = New System.Windows.Forms.Button
        Me.btnDesktopShortcuts = New System.Windows.Forms.Button
        Me.btnFavoritesShortcuts = New System.Windows.Forms.Button
        Me.btnStartMenuShortcuts = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnDesktopBackground
        '
        Me.btnDesktopBackground.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesktopBackground.Location = New System.Drawing.Point(12, 12)
        Me.btnDesktopBackground.Name = "btnDesktopBackground"
        Me.btnDesktopBackground.Size = New System.Drawing.Size(200, 40)
        Me.btnDesktopBackground.TabIndex = 0
        Me.btnDesktopBackground.Text = "Desktop Background"
        Me.btnDesktopBackground.UseVisualStyleBackColor = True
        '
        'btnDesktopShortcuts
        '
        Me.btnDesktopShortcuts.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesktopShortcuts.Location = New System.Drawing.Point(12, 58)
        Me.btnDesktopShortcuts.Name = "btnDesktopShortcuts"
        Me.btnDesktopShortcuts.Size = New System.Drawing.Size(200, 40)
        Me.btnDesktopShortcuts.TabIndex = 1
        Me.btnDesktopShortcuts.Text = "Desktop Shortcuts"
        Me.btnDesktopShortcuts.UseVisualStyleBackColor = True
        '
        'btnFavoritesShortcuts
        '
        Me.btnFavoritesShortcuts.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFavoritesShortcuts.Location = New System.Drawing.Point(12, 104)
        Me.btnFavoritesShortcuts.Name = "btnFavoritesShortcuts"
        Me.btnFavoritesShortcuts.Size = New System.Drawing.Size(200, 40)
        Me.btnFavoritesShortcuts.TabIndex = 2
        Me.btnFavoritesShortcuts.Text = "Favorites Shortcuts"
        Me.btnFavoritesShortcuts.UseVisualStyleBackColor = True
        '
        'btnStartMenuShortcuts
        '
        Me.btnStartMenuShortcuts.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartMenuShortcuts.Location = New System.Drawing.Point(12, 150)
        Me.btnStartMenuShortcuts.Name = "btnStartMenuShortcuts"
        Me.btnStartMenuShortcuts.Size = New System.Drawing.Size(200, 40)
        Me.btnStartMenuShortcuts.TabIndex = 3
        Me.btnStartMenuShortcuts.Text = "Start Menu Shortcuts"
        Me.btnStartMenuShortcuts.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 196)
        Me.Controls.Add(Me.btnDesktopBackground)
        Me.Controls.Add(Me.btnDesktopShortcuts)
        Me.Controls.Add(Me.btnFavoritesShortcuts)
        Me.Controls.Add(Me.btnStartMenuShortcuts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELSATRO"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDesktopBackground As System.Windows.Forms.Button
    Friend WithEvents btnDesktopShortcuts As System.Windows.Forms.Button
    Friend WithEvents btnFavoritesShortcuts As System.Windows.Forms.Button
    Friend WithEvents btnStartMenuShortcuts As System.Windows.Forms.Button
End Class
