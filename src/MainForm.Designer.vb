<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PhpIniDirText = New System.Windows.Forms.TextBox()
        Me.ListenBox = New System.Windows.Forms.ComboBox()
        Me.VHostListenBox = New System.Windows.Forms.ComboBox()
        Me.LoadListBox = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'PhpIniDirText
        '
        Me.PhpIniDirText.Location = New System.Drawing.Point(12, 12)
        Me.PhpIniDirText.Name = "PhpIniDirText"
        Me.PhpIniDirText.Size = New System.Drawing.Size(300, 21)
        Me.PhpIniDirText.TabIndex = 0
        '
        'ListenBox
        '
        Me.ListenBox.Location = New System.Drawing.Point(12, 39)
        Me.ListenBox.Name = "ListenBox"
        Me.ListenBox.Size = New System.Drawing.Size(300, 20)
        Me.ListenBox.TabIndex = 1
        '
        'VHostListenBox
        '
        Me.VHostListenBox.Location = New System.Drawing.Point(12, 65)
        Me.VHostListenBox.Name = "VHostListenBox"
        Me.VHostListenBox.Size = New System.Drawing.Size(300, 20)
        Me.VHostListenBox.TabIndex = 2
        '
        'LoadListBox
        '
        Me.LoadListBox.Items.AddRange(New Object() {"mod_actions.so", "mod_alias.so", "mod_asis.so", "mod_auth_basic.so", "mod_auth_digest.so", "mod_authn_default.so", "mod_authn_file.so", "mod_authz_default.so", "mod_authz_groupfile.so", "mod_authz_host.so", "mod_authz_user.so", "mod_autoindex.so", "mod_cgi.so", "mod_dir.so", "mod_env.so", "mod_include.so", "mod_isapi.so", "mod_log_config.so", "mod_mime.so", "mod_negotiation.so", "mod_rewrite.so", "mod_setenvif.so", "mod_ssl.so", "mod_status.so"})
        Me.LoadListBox.Location = New System.Drawing.Point(12, 91)
        Me.LoadListBox.Name = "LoadListBox"
        Me.LoadListBox.Size = New System.Drawing.Size(300, 340)
        Me.LoadListBox.TabIndex = 3
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 443)
        Me.Controls.Add(Me.PhpIniDirText)
        Me.Controls.Add(Me.ListenBox)
        Me.Controls.Add(Me.VHostListenBox)
        Me.Controls.Add(Me.LoadListBox)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Apache Gui"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PhpIniDirText As System.Windows.Forms.TextBox
    Friend WithEvents ListenBox As System.Windows.Forms.ComboBox
    Friend WithEvents VHostListenBox As System.Windows.Forms.ComboBox
    Friend WithEvents LoadListBox As System.Windows.Forms.CheckedListBox
End Class
