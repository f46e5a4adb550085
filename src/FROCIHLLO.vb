''' <summary>
''' Extends control setup by giving seven extra fields their labels, limits and formats, between two
''' InitControlsBeginEndInit calls.
''' </summary>
Public Class FROCIHLLO

   'Lancia il CLC per la definizione dei componenti
   Public Overrides Sub InitControls()
      MyBase.InitControls()

      With Me
         .InitControlsBeginEndInit(Me, False)

         Try
#Region " Properties per campi aggiuntivi "
            ' Whole-number year, four digits, from 0 to 9999.
            Me.alo_hhannata.NTSSetParamNUM(oMenu, "Annata", "0", 4, 0, 9999)
            ' Percentage from 0 to 100, formatted with the application's amount format.
            Me.alo_hhpercannata.NTSSetParamNUM(oMenu, "Perc. Annata", oApp.FormatImporti, 6, 0, 100)
            Me.alo_hhnuminicontr.NTSSetParamSTR(oMenu, "Num.Fascetta.Iniz", 250, True)
            Me.alo_hhnumfincontr.NTSSetParamSTR(oMenu, "Num.Fascetta.fine", 250, True)
            Me.alo_hhdatacertDOP.NTSSetParamDATA(oMenu, "Data Certificazione DOP", True)
            Me.alo_hhnumcertDOP.NTSSetParamSTR(oMenu, "Num. Certificazione DOP", 250, True)
            Me.alo_hhseriecontr.NTSSetParamSTR(oMenu, "Serie Fascetta", 250, True)

#End Region

         Catch Ex As Exception
            ' Catching here lets the closing InitControlsBeginEndInit call still run after a
            ' failed setting.
            GestErr(Ex, Me, "")
         End Try

         .InitControlsBeginEndInit(Me, True)
      End With

   End Sub

End Class
