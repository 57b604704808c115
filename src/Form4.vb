''' <summary>
''' The form that Form1's f_Closed opens; nothing hooks f_Closed.
''' </summary>
Friend Class Form4
    Inherits System.Windows.Forms.Form
End Class
