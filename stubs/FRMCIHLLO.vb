' Stand-in: the host's lot zoom form with its zoom grid, menu and application object,
' on real Windows Forms. Only the members that the customization calls.
Public Class FRMCIHLLO
   Inherits Form

   Public oMenu As CLEMenu
   Public oApp As CLEApp
   Public grvZoom As NTSGridView

   'Crea la griglia di zoom, senza colonne proprie
   Public Overridable Sub InitializeComponent()
      Me.Text = "Zoom lotti"
      Me.ClientSize = New Drawing.Size(1100, 400)
      Me.grvZoom = New NTSGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False}
      Me.Controls.Add(Me.grvZoom)
   End Sub

   Public Overridable Sub InitControls()
   End Sub

   Public Sub InitControlsBeginEndInit(frm As FRMCIHLLO, bEnd As Boolean)
      Dim oInit As ComponentModel.ISupportInitialize = frm.grvZoom
      If bEnd Then oInit.EndInit() Else oInit.BeginInit()
   End Sub

   'Il log dell'host: l'errore va su standard error, senza finestre modali
   Public Sub GestErr(ex As Exception, frm As Form, sTesto As String)
      Console.Error.WriteLine(frm.GetType().Name & ": " & ex.Message & " " & sTesto)
   End Sub

End Class

Public Class CLEMenu
End Class

Public Class CLEApp
   Public FormatImporti As String = "#,##0.00"
End Class

'Griglia che applica le opzioni e le regole di input delle NTSGridColumn
Public Class NTSGridView
   Inherits DataGridView

   Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
      MyBase.OnColumnAdded(e)
      Dim col As NTSGridColumn = TryCast(e.Column, NTSGridColumn)
      If col Is Nothing Then Return
      col.ReadOnly = col.OptionsColumn.ReadOnly OrElse Not col.OptionsColumn.AllowEdit
      If col.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False Then col.SortMode = DataGridViewColumnSortMode.NotSortable
   End Sub

   Private ReadOnly oAvviso As New ToolTip

   'Un valore rifiutato tiene la cella in modifica, col messaggio sulla cella (anche come suggerimento: Mono non disegna l'errore di una cella in modifica)
   Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
      Dim col As NTSGridColumn = TryCast(Me.Columns(e.ColumnIndex), NTSGridColumn)
      If col IsNot Nothing Then
         Dim sErrore As String = col.Controlla(e.FormattedValue)
         Dim rCella As Drawing.Rectangle = Me.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
         Me.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = sErrore
         e.Cancel = sErrore <> ""
         If e.Cancel Then Me.oAvviso.Show(sErrore, Me, rCella.Left, rCella.Bottom, 4000) Else Me.oAvviso.Hide(Me)
      End If
      MyBase.OnCellValidating(e)
   End Sub

End Class
