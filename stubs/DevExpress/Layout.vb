' Stand-in for the DevExpress layout controls used by SyteLio (see README).
Namespace DevExpress.XtraLayout
    Partial Public Class LayoutControl
        Inherits System.Windows.Forms.Panel
    End Class
End Namespace

Namespace DevExpress.XtraLayout.Utils
    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum
End Namespace

Namespace DevExpress.XtraLayout.Helpers
    Partial Public Class LayoutGroupHandlerHelper
    End Class
End Namespace

Namespace DevExpress.XtraLayout.Customization
    Partial Public Class CustomizationForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace
