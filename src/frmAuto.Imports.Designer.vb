Imports DevExpress.Utils
Imports DevExpress.Utils.Layout
Imports DevExpress.Utils.Layout.Base
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraNavBar

Partial Class frmAuto
    Inherits DevExpress.XtraEditors.XtraForm

End Class
