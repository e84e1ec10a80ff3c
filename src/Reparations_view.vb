''' <summary>
''' Controls and layout come from InitializeComponent in the designer partial.
''' </summary>
Public Class Reparations_view

   
    Private Sub Reparations_view_Load(sender As Object, e As EventArgs) Handles MyBase.Load
  
    End Sub
End Class
