'La parte dell'host: crea la form di zoom lotti personalizzata, la inizializza e la mostra
Module Avvio

   Sub Main()
      Dim frm As New SytaVan.FROCIHLLO With {.oMenu = New CLEMenu, .oApp = New CLEApp}
      Dim dtLotti As New DataTable
      frm.InitializeComponent()
      frm.InitControls()
      For Each col As NTSGridColumn In frm.grvZoom.Columns
         dtLotti.Columns.Add(col.FieldName)
      Next
      frm.grvZoom.DataSource = dtLotti
      Application.Run(frm)
   End Sub

End Module
