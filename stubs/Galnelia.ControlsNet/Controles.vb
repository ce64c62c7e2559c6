' Stand-in for the maker's control library, which can't be had: only the two controls that
' frmENVIO uses, as the plain Windows Forms controls they extend.
Namespace Galnelia.ControlsNet

    Public Class secBOTAO
        Inherits System.Windows.Forms.Button
    End Class

    Public Class secPANEL
        Inherits System.Windows.Forms.Panel
    End Class

End Namespace
