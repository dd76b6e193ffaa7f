Namespace Licensing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SubscriptionForm
    Inherits System.Windows.Forms.Form

End Class
End Namespace
