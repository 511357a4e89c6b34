''' <summary>
''' Edits the name of the SerialPort held in Tag: each showing lists the machine's ports with the
''' current name preselected, and OK with a non-empty name renames that object and closes.
''' </summary>
Public Class frmComOption

    '表示されるたびに現在のポート名を表示(Form1がTagにシリアルポートを渡す)
    Private Sub frmComOption_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged fires on hiding too; only a showing refills the list.
        If Not Me.Visible Then Exit Sub
        Dim port As IO.Ports.SerialPort = Me.Tag
        ComboBox1.Items.Clear()
        ComboBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        ComboBox1.Text = port.PortName
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim port As IO.Ports.SerialPort = Me.Tag
        ' An empty name keeps the old port; the dialog stays open for another try.
        If ComboBox1.Text = "" Then
            MsgBox("ポート名が空です。通信ポート「" & port.PortName & "」のままにします。", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        port.PortName = ComboBox1.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
