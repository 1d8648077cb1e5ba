''' <summary>
''' Narrow side form whose width is forced to 70 on load. Back rebuilds the main layout through
''' Main_Form.Show_Main_Form, then closes the system-setting, product-search and shift forms.
''' Closing the form disposes it.
''' </summary>
Public Class fm_SystemSet_r

   Private Sub fm_SystemSet_r_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
      Me.Dispose()
   End Sub

   Private Sub fm_SystemSet_r_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Me.Width = 70
   End Sub

   Private Sub btn_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Back.Click
      Main_Form.Show_Main_Form()
      fm_SystemSet.Close()
      fm_35_001_PrdSearch.Close()
      fm_08_001_ImmediateShift.Close()

   End Sub
End Class
