Namespace Calculate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Twelve String fields declared on one line, so every name shares the As String type. None has
    ''' an initializer, so each holds Nothing, not an empty string, until assigned. Code that reads
    ''' one before assigning it must handle Nothing.
    ''' </summary>
    Private P1, P2, P3, P4, P5, P6, P7, P8, P9, P10, P11, P12 As String

    'Требуется переменная конструктора.
    Private components As System.ComponentModel.IContainer

End Class
End Namespace
