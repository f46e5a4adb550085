Partial Public Class FROCIHLLO
   Inherits FRMCIHLLO

#Region " Dichiarazioni campi aggiuntivi "
   Public WithEvents alo_hhnuminicontr As NTSGridColumn
   Public WithEvents alo_hhnumfincontr As NTSGridColumn
   Public WithEvents alo_hhdatacertDOP As NTSGridColumn
   Public WithEvents alo_hhnumcertDOP As NTSGridColumn
   Public WithEvents alo_hhseriecontr As NTSGridColumn
   Public WithEvents alo_hhannata As NTSGridColumn
   Public WithEvents alo_hhpercannata As NTSGridColumn
#End Region

   'Crea componenti
   Public Overrides Sub InitializeComponent()
      MyBase.InitializeComponent()
#Region " Inizializzazione campi aggiuntivi (gruppo) "
      alo_hhnuminicontr = New NTSGridColumn()
      alo_hhnumfincontr = New NTSGridColumn()
      alo_hhdatacertDOP = New NTSGridColumn()
      alo_hhnumcertDOP = New NTSGridColumn()
      alo_hhseriecontr = New NTSGridColumn()
      alo_hhannata = New NTSGridColumn()
      alo_hhpercannata = New NTSGridColumn()
#End Region

#Region " Inizializzazione campi aggiuntivi (proprieta') "

      '
      'alo_hhannata
      '
      Me.alo_hhannata.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhannata.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhannata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhannata.Caption = "Annata"
      Me.alo_hhannata.Enabled = True
      Me.alo_hhannata.FieldName = "alo_hhannata"
      Me.alo_hhannata.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhannata.Name = "alo_hhannata"
      Me.alo_hhannata.NTSRepositoryComboBox = Nothing
      Me.alo_hhannata.NTSRepositoryItemCheck = Nothing
      Me.alo_hhannata.NTSRepositoryItemMemo = Nothing
      Me.alo_hhannata.NTSRepositoryItemText = Nothing
      Me.alo_hhannata.OptionsColumn.AllowEdit = True
      Me.alo_hhannata.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhannata.OptionsColumn.ReadOnly = False
      Me.alo_hhannata.OptionsFilter.AllowFilter = False
      Me.alo_hhannata.Visible = True
      Me.alo_hhannata.VisibleIndex = 16

      '
      'alo_hhpercannata
      '
      Me.alo_hhpercannata.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhpercannata.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhpercannata.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhpercannata.Caption = "Perc. Annata"
      Me.alo_hhpercannata.Enabled = True
      Me.alo_hhpercannata.FieldName = "alo_hhpercannata"
      Me.alo_hhpercannata.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhpercannata.Name = "alo_hhpercannata"
      Me.alo_hhpercannata.NTSRepositoryComboBox = Nothing
      Me.alo_hhpercannata.NTSRepositoryItemCheck = Nothing
      Me.alo_hhpercannata.NTSRepositoryItemMemo = Nothing
      Me.alo_hhpercannata.NTSRepositoryItemText = Nothing
      Me.alo_hhpercannata.OptionsColumn.AllowEdit = True
      Me.alo_hhpercannata.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhpercannata.OptionsColumn.ReadOnly = False
      Me.alo_hhpercannata.OptionsFilter.AllowFilter = False
      Me.alo_hhpercannata.Visible = True
      Me.alo_hhpercannata.VisibleIndex = 17


      '
      'alo_hhseriecontr
      '
      Me.alo_hhseriecontr.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhseriecontr.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhseriecontr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhseriecontr.Caption = "Serie Fascetta"
      Me.alo_hhseriecontr.Enabled = True
      Me.alo_hhseriecontr.FieldName = "alo_hhseriecontr"
      Me.alo_hhseriecontr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhseriecontr.Name = "alo_hhseriecontr"
      Me.alo_hhseriecontr.NTSRepositoryComboBox = Nothing
      Me.alo_hhseriecontr.NTSRepositoryItemCheck = Nothing
      Me.alo_hhseriecontr.NTSRepositoryItemMemo = Nothing
      Me.alo_hhseriecontr.NTSRepositoryItemText = Nothing
      Me.alo_hhseriecontr.OptionsColumn.AllowEdit = True
      Me.alo_hhseriecontr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhseriecontr.OptionsColumn.ReadOnly = False
      Me.alo_hhseriecontr.OptionsFilter.AllowFilter = False
      Me.alo_hhseriecontr.Visible = True
      Me.alo_hhseriecontr.VisibleIndex = 18

      '
      'alo_hhnuminicontr
      '
      Me.alo_hhnuminicontr.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhnuminicontr.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhnuminicontr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhnuminicontr.Caption = "Num.Fascetta.iniz"
      Me.alo_hhnuminicontr.Enabled = True
      Me.alo_hhnuminicontr.FieldName = "alo_hhnuminicontr"
      Me.alo_hhnuminicontr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhnuminicontr.Name = "alo_hhnuminicontr"
      Me.alo_hhnuminicontr.NTSRepositoryComboBox = Nothing
      Me.alo_hhnuminicontr.NTSRepositoryItemCheck = Nothing
      Me.alo_hhnuminicontr.NTSRepositoryItemMemo = Nothing
      Me.alo_hhnuminicontr.NTSRepositoryItemText = Nothing
      Me.alo_hhnuminicontr.OptionsColumn.AllowEdit = True
      Me.alo_hhnuminicontr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhnuminicontr.OptionsColumn.ReadOnly = False
      Me.alo_hhnuminicontr.OptionsFilter.AllowFilter = False
      Me.alo_hhnuminicontr.Visible = True
      Me.alo_hhnuminicontr.VisibleIndex = 19

      '
      'alo_hhnumfincontr
      '
      Me.alo_hhnumfincontr.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhnumfincontr.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhnumfincontr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhnumfincontr.Caption = "Num.Fascetta.fine"
      Me.alo_hhnumfincontr.Enabled = True
      Me.alo_hhnumfincontr.FieldName = "alo_hhnumfincontr"
      Me.alo_hhnumfincontr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhnumfincontr.Name = "alo_hhnumfincontr"
      Me.alo_hhnumfincontr.NTSRepositoryComboBox = Nothing
      Me.alo_hhnumfincontr.NTSRepositoryItemCheck = Nothing
      Me.alo_hhnumfincontr.NTSRepositoryItemMemo = Nothing
      Me.alo_hhnumfincontr.NTSRepositoryItemText = Nothing
      Me.alo_hhnumfincontr.OptionsColumn.AllowEdit = True
      Me.alo_hhnumfincontr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhnumfincontr.OptionsColumn.ReadOnly = False
      Me.alo_hhnumfincontr.OptionsFilter.AllowFilter = False
      Me.alo_hhnumfincontr.Visible = True
      Me.alo_hhnumfincontr.VisibleIndex = 20

      '
      'alo_hhdatacertDOP
      '
      Me.alo_hhdatacertDOP.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhdatacertDOP.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhdatacertDOP.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhdatacertDOP.Caption = "Data Certificazione DOP"
      Me.alo_hhdatacertDOP.Enabled = True
      Me.alo_hhdatacertDOP.FieldName = "alo_hhdatacertDOP"
      Me.alo_hhdatacertDOP.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhdatacertDOP.Name = "alo_hhdatacertDOP"
      Me.alo_hhdatacertDOP.NTSRepositoryComboBox = Nothing
      Me.alo_hhdatacertDOP.NTSRepositoryItemCheck = Nothing
      Me.alo_hhdatacertDOP.NTSRepositoryItemMemo = Nothing
      Me.alo_hhdatacertDOP.NTSRepositoryItemText = Nothing
      Me.alo_hhdatacertDOP.OptionsColumn.AllowEdit = True
      Me.alo_hhdatacertDOP.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhdatacertDOP.OptionsColumn.ReadOnly = False
      Me.alo_hhdatacertDOP.OptionsFilter.AllowFilter = False
      Me.alo_hhdatacertDOP.Visible = True
      Me.alo_hhdatacertDOP.VisibleIndex = 21

      '
      'alo_hhnumcertDOP
      '
      Me.alo_hhnumcertDOP.AppearanceCell.Options.UseBackColor = True
      Me.alo_hhnumcertDOP.AppearanceCell.Options.UseTextOptions = True
      Me.alo_hhnumcertDOP.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
      Me.alo_hhnumcertDOP.Caption = "Num. Certificazione DOP"
      Me.alo_hhnumcertDOP.Enabled = True
      Me.alo_hhnumcertDOP.FieldName = "alo_hhnumcertDOP"
      Me.alo_hhnumcertDOP.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
      Me.alo_hhnumcertDOP.Name = "alo_hhnumcertDOP"
      Me.alo_hhnumcertDOP.NTSRepositoryComboBox = Nothing
      Me.alo_hhnumcertDOP.NTSRepositoryItemCheck = Nothing
      Me.alo_hhnumcertDOP.NTSRepositoryItemMemo = Nothing
      Me.alo_hhnumcertDOP.NTSRepositoryItemText = Nothing
      Me.alo_hhnumcertDOP.OptionsColumn.AllowEdit = True
      Me.alo_hhnumcertDOP.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
      Me.alo_hhnumcertDOP.OptionsColumn.ReadOnly = False
      Me.alo_hhnumcertDOP.OptionsFilter.AllowFilter = False
      Me.alo_hhnumcertDOP.Visible = True
      Me.alo_hhnumcertDOP.VisibleIndex = 22

#End Region

#Region " Add columns griglia "
      Me.grvZoom.Columns.Add(Me.alo_hhannata)
      Me.grvZoom.Columns.Add(Me.alo_hhpercannata)
      Me.grvZoom.Columns.Add(Me.alo_hhseriecontr)
      Me.grvZoom.Columns.Add(Me.alo_hhnuminicontr)
      Me.grvZoom.Columns.Add(Me.alo_hhnumfincontr)
      Me.grvZoom.Columns.Add(Me.alo_hhdatacertDOP)
      Me.grvZoom.Columns.Add(Me.alo_hhnumcertDOP)

#End Region

   End Sub

End Class
