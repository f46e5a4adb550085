' Stand-in: the host's grid column, on a Windows Forms DataGridView column.
' Only the members that the customization sets or calls.
Public Class NTSGridColumn
   Inherits DataGridViewTextBoxColumn

#Region " Proprieta' "
   Public AppearanceCell As New AspettoCella
   Public Enabled As Boolean
   Public FilterMode As DevExpress.XtraGrid.ColumnFilterMode
   Public NTSRepositoryComboBox, NTSRepositoryItemCheck, NTSRepositoryItemMemo, NTSRepositoryItemText As Object
   Public OptionsColumn As New OpzioniColonna
   Public OptionsFilter As New OpzioniFiltro
   Public VisibleIndex As Integer

   Public Property Caption As String
      Get
         Return Me.HeaderText
      End Get
      Set(value As String)
         Me.HeaderText = value
      End Set
   End Property

   Public Property FieldName As String
      Get
         Return Me.DataPropertyName
      End Get
      Set(value As String)
         Me.DataPropertyName = value
      End Set
   End Property
#End Region

#Region " Regole di input "
   Private sNomeCampo As String
   Private sTipo As String
   Private dMin, dMax As Decimal
   Private bAmmettiNull As Boolean

   Public Sub NTSSetParamNUM(oMenu As CLEMenu, sNome As String, sFormato As String, nCifre As Integer, dMinimo As Decimal, dMassimo As Decimal)
      Me.Imposta("NUM", sNome, True)
      Me.DefaultCellStyle.Format = sFormato
      Me.MaxInputLength = nCifre
      Me.dMin = dMinimo
      Me.dMax = dMassimo
   End Sub

   Public Sub NTSSetParamSTR(oMenu As CLEMenu, sNome As String, nLunghezza As Integer, bNull As Boolean)
      Me.Imposta("STR", sNome, bNull)
      Me.MaxInputLength = nLunghezza
   End Sub

   Public Sub NTSSetParamDATA(oMenu As CLEMenu, sNome As String, bNull As Boolean)
      Me.Imposta("DATA", sNome, bNull)
   End Sub

   Private Sub Imposta(sTipoCampo As String, sNome As String, bNull As Boolean)
      Me.sTipo = sTipoCampo
      Me.sNomeCampo = sNome
      Me.bAmmettiNull = bNull
   End Sub

   'Messaggio che nomina il campo, o "" se il valore e' ammesso. Una cella numerica vuota non ha valore.
   Friend Function Controlla(oValore As Object) As String
      Dim sValore As String = Convert.ToString(oValore).Trim()
      Dim dNumero As Decimal
      Dim dtData As Date
      If Me.sTipo Is Nothing Then Return ""
      If sValore = "" Then Return If(Me.bAmmettiNull, "", Me.sNomeCampo & ": valore obbligatorio")
      If Me.sTipo = "NUM" AndAlso Not Decimal.TryParse(sValore, dNumero) Then Return Me.sNomeCampo & ": non e' un numero"
      If Me.sTipo = "NUM" AndAlso (dNumero < Me.dMin OrElse dNumero > Me.dMax) Then Return Me.sNomeCampo & ": fuori da " & Me.dMin & " - " & Me.dMax
      If Me.sTipo = "DATA" AndAlso Not Date.TryParse(sValore, dtData) Then Return Me.sNomeCampo & ": non e' una data"
      If sValore.Length > Me.MaxInputLength Then Return Me.sNomeCampo & ": al massimo " & Me.MaxInputLength & " caratteri"
      Return ""
   End Function
#End Region

End Class

#Region " Opzioni della colonna "
Public Class AspettoCella
   Public Options As New OpzioniAspetto
   Public TextOptions As New OpzioniTesto
End Class

Public Class OpzioniAspetto
   Public UseBackColor, UseTextOptions As Boolean
End Class

Public Class OpzioniTesto
   Public WordWrap As DevExpress.Utils.WordWrap
End Class

Public Class OpzioniColonna
   Public AllowEdit As Boolean = True
   Public AllowSort As DevExpress.Utils.DefaultBoolean
   Public [ReadOnly] As Boolean
End Class

Public Class OpzioniFiltro
   Public AllowFilter As Boolean
End Class
#End Region
