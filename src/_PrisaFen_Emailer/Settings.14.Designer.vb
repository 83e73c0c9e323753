Namespace _PrisaFen_Emailer
Partial Class Settings
    Inherits System.Windows.Forms.Form

End Class
End Namespace
