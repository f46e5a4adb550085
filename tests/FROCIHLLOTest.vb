''' <summary>
''' Tests the customized lot zoom form SytaVan.FROCIHLLO through its zoom grid, using xUnit Fact
''' methods. NuovaForm builds and shows the form in the same order as the host, and Accetta types a
''' value into a cell of the new row and reports whether validation lets it through. The tests check
''' three things. First, InitializeComponent alone adds seven editable, unsortable columns in a
''' fixed order. Second, the NTSSetParam rules reject bad numbers, lengths and dates. Third, a
''' missing application object produces output on standard error through GestErr while the rules
''' still apply.
''' </summary>
Public Class FROCIHLLOTest

#Region " Aiuti "
   'La parte dell'host, come in example/: la form e' mostrata perche' la griglia accetti modifiche
   Private Function NuovaForm(oApp As CLEApp) As SytaVan.FROCIHLLO
      ' oMenu and oApp are set before InitializeComponent and InitControls, as in the host.
      ' Passing Nothing for oApp is how ErroreDiUnaRegolaAGestErr provokes an error.
      Dim frm As New SytaVan.FROCIHLLO With {.oMenu = New CLEMenu, .oApp = oApp}
      frm.InitializeComponent()
      frm.InitControls()
      frm.Show()
      Return frm
   End Function

   'Scrive il testo nella cella del campo nella riga nuova, come un utente, e dice se la griglia lo accetta
   Private Function Accetta(frm As SytaVan.FROCIHLLO, sCampo As String, sTesto As String) As Boolean
      With frm.grvZoom
         ' Cells(sCampo) looks the column up by its Name, not by DataPropertyName, so the form's
         ' columns must also be named after their field.
         .CurrentCell = .Rows(.NewRowIndex).Cells(sCampo)
         .BeginEdit(False)
         .EditingControl.Text = sTesto
         ' EndEdit raises CellValidating, and NTSGridView sets e.Cancel when Controlla returns a
         ' message, so a rejected value makes EndEdit return False.
         Accetta = .EndEdit()
         ' A rejected value keeps the cell in edit mode. Discarding it here stops the next call
         ' from validating the same text again when CurrentCell moves.
         If Not Accetta Then .CancelEdit()
      End With
   End Function
#End Region

   <Fact>
   Public Sub ColonneAggiunteAllaGriglia()
      ' The field and title arrays pair by position and must match the grid's column order
      ' exactly.
      Dim asCampi() As String = {"alo_hhannata", "alo_hhpercannata", "alo_hhseriecontr", "alo_hhnuminicontr", "alo_hhnumfincontr", "alo_hhdatacertDOP", "alo_hhnumcertDOP"}
      Dim asTitoli() As String = {"Annata", "Perc. Annata", "Serie Fascetta", "Num.Fascetta.iniz", "Num.Fascetta.fine", "Data Certificazione DOP", "Num. Certificazione DOP"}
      Dim frm As New SytaVan.FROCIHLLO
      frm.InitializeComponent()
      Dim aColonne As List(Of DataGridViewColumn) = frm.grvZoom.Columns.Cast(Of DataGridViewColumn).ToList()
      Assert.Equal(asCampi, aColonne.Select(Function(c) c.DataPropertyName))
      Assert.Equal(asTitoli, aColonne.Select(Function(c) c.HeaderText))
      ' OnColumnAdded gives these results only if every column keeps ReadOnly False and AllowEdit
      ' True and has AllowSort set to DefaultBoolean.False.
      Assert.All(aColonne, Sub(c)
                              Assert.False(c.ReadOnly)
                              Assert.Equal(DataGridViewColumnSortMode.NotSortable, c.SortMode)
                           End Sub)
   End Sub

   <Fact>
   Public Sub RegoleDiInputNellaGriglia()
      Dim frm As SytaVan.FROCIHLLO = Me.NuovaForm(New CLEApp)
      Assert.True(Me.Accetta(frm, "alo_hhannata", "2019"))
      ' Controlla rejects 10000 either as out of the NUM range or as longer than MaxInputLength;
      ' the test fixes only the rejection.
      Assert.False(Me.Accetta(frm, "alo_hhannata", "10000"))
      ' The message starts with the name passed to NTSSetParamNUM, so that name must contain
      ' "Annata".
      Assert.Contains("Annata", frm.grvZoom.Rows(frm.grvZoom.NewRowIndex).Cells("alo_hhannata").ErrorText)
      Assert.False(Me.Accetta(frm, "alo_hhannata", "abc"))
      Assert.True(Me.Accetta(frm, "alo_hhpercannata", "85"))
      Assert.False(Me.Accetta(frm, "alo_hhpercannata", "101"))
      ' 251 characters exceed the length the form gives this STR column, which Controlla checks
      ' against MaxInputLength.
      Assert.False(Me.Accetta(frm, "alo_hhseriecontr", New String("A"c, 251)))
      ' An empty date is accepted only if the column was set up with bNull True.
      Assert.True(Me.Accetta(frm, "alo_hhdatacertDOP", ""))
      Assert.True(Me.Accetta(frm, "alo_hhdatacertDOP", "2020-03-15"))
      ' Date.TryParse fails whether the culture reads day or month first, since there is no 31
      ' February and no month 31.
      Assert.False(Me.Accetta(frm, "alo_hhdatacertDOP", "31/02/2020"))
   End Sub

   <Fact>
   Public Sub ErroreDiUnaRegolaAGestErr()
      Dim swErrori As New IO.StringWriter
      Dim frm As SytaVan.FROCIHLLO
      ' Standard error is redirected before the form is built, so GestErr's output during
      ' construction lands in swErrori.
      Console.SetError(swErrori)
      frm = Me.NuovaForm(Nothing)
      Assert.NotEqual("", swErrori.ToString())
      Assert.False(Me.Accetta(frm, "alo_hhannata", "10000"))
   End Sub

End Class
