Partial Public Class BasePlate
    Inherits System.Windows.Forms.Form

#Region " Controls Code "


#End Region 'End of Controls Code

End Class
