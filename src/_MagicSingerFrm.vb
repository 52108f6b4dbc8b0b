''' <summary>
''' Holds the magic singer view; MainFrm takes its ParentPanel in under the singer toolbar.
''' </summary>
Public Class _MagicSingerFrm

End Class
