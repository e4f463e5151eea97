' Stand-in for the ADODB primary interop assembly: frm_Main.OperatorEditorButtons.vb only
' declares an ADODB.Recordset local and never uses it, so the type alone is here.
Namespace ADODB
    Public Class Recordset
    End Class
End Namespace
