' Stand-in for the Krypton Toolkit, which no registry here serves: only the members that
' frmMain.Designer.vb uses. The form is a plain Form and the panel a plain Panel; the palette
' renderer is not rebuilt, so GlobalPaletteMode is kept and changes nothing.
Public Class KryptonForm
    Inherits System.Windows.Forms.Form
End Class

Public Class KryptonPanel
    Inherits System.Windows.Forms.Panel
    Implements System.ComponentModel.ISupportInitialize

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Enum PaletteModeManager
    SparkleBlue
End Enum

Public Class KryptonManager
    Inherits System.ComponentModel.Component

    Public Property GlobalPaletteMode As PaletteModeManager

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub
End Class
