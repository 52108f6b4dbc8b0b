Option Strict Off
Option Explicit On

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "** Declarations ***"

#End Region


End Class
