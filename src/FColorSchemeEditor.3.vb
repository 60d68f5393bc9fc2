Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils

Partial Public Class FColorSchemeEditor
    Inherits System.Windows.Forms.Form

#Region "Properties"
#End Region

End Class
