' Designer-generated partial form class holding a component container, a public tooltip and two
' private Boolean flags.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmSectionsConfig
    Inherits System.Windows.Forms.Form
#Region "Windows Form-Designer generierter Code "

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region

    ''' <summary>
    ''' Dim at class level makes this private, and it starts as False, as does the next flag.
    ''' </summary>
    Dim vrmChanged As Boolean
    Dim vrmInit As Boolean
End Class
