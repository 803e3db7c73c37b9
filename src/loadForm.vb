''' <summary>
''' Splash screen that fills MainForm's lists on load, then a timer grows a line and fades the form
''' out before showing MainForm.
''' </summary>
Public Class loadForm


    Private Sub loadForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TransparencyKey = Me.BackColor
        Loadline.X2 = 0
        loadTimer.Interval = 10
        loadTimer.Enabled = True
        MainForm.PhpIniDirText.Enabled = False
        ' Adds 8001 values, 80 through 8080, to each box.
        For i As Integer = 80 To 8080
            MainForm.ListenBox.Items.Add(i)
            MainForm.VHostListenBox.Items.Add(i)
        Next
        ' LoadListBox needs at least 24 items, or this loop throws.
        For i As Integer = 0 To 23
            MainForm.LoadListBox.SetItemCheckState(i, CheckState.Checked)
        Next
        MainForm.LoadListBox.SetItemCheckState(16, CheckState.Unchecked)
    End Sub


    Private Sub loadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadTimer.Tick
        Me.TopMost = True
        ' At 2 units per 10 ms tick, the line reaches 355 after 178 ticks, and fading then takes
        ' about 100 ticks.
        If Loadline.X2 < 355 Then
            Loadline.X2 = Loadline.X2 + 2
        Else
            If Me.Opacity > 0 Then
                Me.Opacity = Me.Opacity - 0.01
            Else
                loadTimer.Enabled = False
                Me.Hide()
                Me.TopMost = False
                My.Forms.MainForm.TopMost = True
                My.Forms.MainForm.Show()
            End If
        End If
    End Sub
End Class
