''' <summary>
''' Keeps exactly one of five list boxes visible, chosen by the button clicked last. Each handler
''' sets all five Visible flags outright instead of toggling, so the result never depends on which
''' list was shown before or on the order of clicks.
''' </summary>
Public Class ubernoob

    ''' <summary>
    ''' Button3 shows ListBox1, so button numbers do not match list numbers; when changing a
    ''' pairing, check the Handles clause and the True line together.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ListBox1.Visible = True
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListBox1.Visible = False
        ListBox2.Visible = True
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = True
        ListBox4.Visible = False
        ListBox5.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = True
        ListBox5.Visible = False
    End Sub

    ''' <summary>
    ''' Button6 is paired with ListBox5.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = True
    End Sub
End Class
