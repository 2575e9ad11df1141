Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

#Region "Globals"
#End Region

End Class
