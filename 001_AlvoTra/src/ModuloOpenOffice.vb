Module ModuloOpenoffice

    Private OggServiceManager As Object
    Private OggDesktop As Object
    Private OggDocumento As Object
    Private OggFoglio As Object
    Private OggCella As Object
    Private OggColonna As Object
    Private OggRiga As Object
    Private IntervalloDiCelle As Object
    Public OpenOfficeInstallato As Boolean = False
    Public ColorePerSfondoAlternato As String = "&HFFFFFF"
    Public ColoreSfondoColorato As String = "&HEFEFEF"

    Public Sub ControllaPresenzaOpenOffice()
        Try
            ' CreateUnoService needs this service manager, so this must run before any sheet is
            ' opened. Any failure leaves OpenOfficeInstallato False.
            OggServiceManager = CreateObject("com.sun.star.ServiceManager")
            OggDesktop = CreateUnoService("com.sun.star.frame.Desktop")
            OpenOfficeInstallato = True
        Catch ex As Exception
            OpenOfficeInstallato = False
        End Try
    End Sub

    Private Function NessunParametro() As Object
        Dim args(-1) As Object

        ' A zero-length array, passed where the loader expects an empty sequence of property
        ' values.
        Return args
    End Function

    Private Function CreateUnoService(ByVal serviceName As String) As Object
        Return OggServiceManager.createInstance(serviceName)
    End Function

    Private Function ConvertToUrl(ByVal strFile As String) As String

        strFile = Replace(strFile, "\", "/")
        strFile = Replace(strFile, ":", "|")
        strFile = Replace(strFile, " ", "%20")
        strFile = "file:///" & strFile

        ConvertToUrl = strFile

    End Function

    Private Function MakePropertyValue(ByVal cName As Object, ByVal uValue As Object) As Object
        Dim oPropertyValue As Object

        OggServiceManager = CreateObject("com.sun.star.ServiceManager")

        ' Bridge_GetStruct creates the PropertyValue struct through the automation bridge. Each
        ' call also replaces the module's service manager.
        oPropertyValue = OggServiceManager.Bridge_GetStruct("com.sun.star.beans.PropertyValue")

        oPropertyValue.Name = cName
        oPropertyValue.Value = uValue
        Return oPropertyValue

    End Function


    Private Function ConvertiEsadecimale(ByVal sHex As String) As Long
        'La funzione Val di Visual basic non interpreta le stringhe come esadecimali
        'a meno che non ci sia al loro inizio la stringa &H
        'La funzione ConvertiEsadecimale invece interpreta qualsiasi stringa
        'come un numero esadecimale e lo converte senza problemi

        Try
            ' The trailing "&" is the Long type character, so the text is read as a Long hex
            ' literal. If that fails, the plain "&H" form is tried.
            ConvertiEsadecimale = CLng(Val("&H" & sHex & "&"))
        Catch
            ConvertiEsadecimale = CLng(Val("&H" & sHex))
        End Try
    End Function

    Private Function ColoreConvertito(ByVal ColoreDaConvertire As Double) As String
        Dim Stringa As String

        Stringa = Hex(ColoreDaConvertire)


        'Per convertire il colore visto da OpenOffice cambio il valore RGB
        ColoreConvertito = Mid(Stringa, 5, 2) & Mid(Stringa, 3, 2) & Mid(Stringa, 1, 2)


    End Function

    Public Sub ApriFoglioCalcolo(ByVal NomeFileFoglioCalcolo As String)
        Dim args(0) As Object

        args(0) = MakePropertyValue("Hidden", "True")

        NomeFileFoglioCalcolo = ConvertToUrl(NomeFileFoglioCalcolo)

        OggDocumento = OggDesktop.loadComponentFromURL(NomeFileFoglioCalcolo, "_blank", 0, args)
        ' Every writer below works on this first sheet. They all share OggCella, and each call
        ' overwrites it.
        OggFoglio = OggDocumento.getSheets().getByIndex(0)

    End Sub

    Public Sub NuovoFoglioCalcolo()

        Try
            ' Creates a new, empty spreadsheet document in a new frame.
            OggDocumento = OggDesktop.loadComponentFromURL("private:factory/scalc", "_blank", 0, NessunParametro)
            OggFoglio = OggDocumento.getSheets().getByIndex(0)
        Catch ex As Exception
            MsgBox("Non trovo OpenOffice su questo computer", MsgBoxStyle.Critical, "Azione annullata")
        End Try


    End Sub

    Public Sub ScriviSpiegazioni()
        Dim Testo As String

        Try
            ' Chr(13) breaks the line inside the cell, and the wrapping set below lets both lines
            ' show.
            Testo = "Inserire una X all'interno delle celle colorate." & Chr(13) & "Ogni domanda richiede un'unica risposta."

            OggFoglio.getCellByPosition(1, 1).SetString(Testo)

            OggCella = OggFoglio.getCellByPosition(1, 1)
            OggCella.CharFontName = "Verdana"
            ' The sheet reads colours as RRGGBB, so this is red. RGB(0, 0, 0) and RGB(255, 255,
            ' 255) give the same colour in either byte order.
            OggCella.CharColor = &HFF0000
            OggCella.CharHeight = 10
            OggCella.CharWeight = 100

            OggCella.HoriJustify = 0
            OggCella.isTextWrapped = True
            OggCella.VertJustify = 2

        Catch ex As Exception

        End Try


    End Sub


    Public Sub CellaIntestazioneStrumentoIndagine(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        Try
            'Mi posiziono sulla cella desiderata
            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)

            OggCella.CharFontName = "Tahoma"
            OggCella.CharColor = &HBBBBBB
            OggCella.CharHeight = 12
            ' 100 is normal weight and 150 is bold; 130 lies between them.
            OggCella.CharWeight = 130

            OggCella.SetString(ContenutoCella)

            ' 2 centres the text; 0 keeps standard alignment.
            OggCella.HoriJustify = 2
            OggCella.VertJustify = 2

        Catch ex As Exception

        End Try

    End Sub

    Public Sub CellaIntestazione(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        Try
            'Mi posiziono sulla cella desiderata
            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)

            OggCella.CharFontName = "Tahoma"
            OggCella.CharColor = &HBBBBBB
            OggCella.CharHeight = 13
            OggCella.CharWeight = 150

            OggCella.SetString(ContenutoCella)

            OggCella.HoriJustify = 2
            OggCella.VertJustify = 2

        Catch ex As Exception

        End Try

    End Sub

    Public Sub ScriviCellaCentro(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        'Questa cella viene usata per il solo strumento d'indagine
        'Sotto CharHeight è messo un valore arbitrario uguale in tutte, ma copre anche le esigenze della cella centro
        'se necessario è possibile cambiare il valore senza intaccare le altre celle
        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetString(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            OggCella.CharFontName = "Verdana"
            OggCella.CharColor = RGB(0, 0, 0)
            OggCella.CharHeight = 10
            OggCella.CharWeight = 100

            OggCella.HoriJustify = 2
            OggCella.VertJustify = 2
            ' True only for even rows: 4 / 2 and 4 \ 2 are both 2, while 5 / 2 is 2.5 but 5 \ 2 is
            ' 2. Even rows take the alternate colour and odd rows white; the other writers use the
            ' same rule.
            If QualeRiga / 2 = QualeRiga \ 2 Then
                OggCella.CellBackColor = ColorePerSfondoAlternato
            Else
                OggCella.CellBackColor = RGB(255, 255, 255)
            End If


        Catch ex As Exception

        End Try

    End Sub

    Public Sub ScriviCellaNumero(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As Double)

        'Questa cella viene usata per il solo strumento d'indagine
        'Sotto CharHeight è messo un valore arbitrario uguale in tutte, ma copre anche le esigenze della cella centro
        'se necessario è possibile cambiare il valore senza intaccare le altre celle
        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetValue(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            OggCella.CharFontName = "Verdana"
            OggCella.CharColor = RGB(0, 0, 0)
            OggCella.CharHeight = 10
            OggCella.CharWeight = 100

            OggCella.HoriJustify = 2
            OggCella.VertJustify = 2
            If QualeRiga / 2 = QualeRiga \ 2 Then
                OggCella.CellBackColor = ColorePerSfondoAlternato
            Else
                OggCella.CellBackColor = RGB(255, 255, 255)
            End If


        Catch ex As Exception

        End Try

    End Sub

    Public Sub ScriviCellaSinistra(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        'Questa cella viene usata per il solo strumento d'indagine
        'Sotto CharHeight è messo un valore arbitrario uguale in tutte, ma copre anche le esigenze della cella centro
        'se necessario è possibile cambiare il valore senza intaccare le altre celle

        'Sotto CharWeight potrebbe servire 150 per grassetto

        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetString(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            OggCella.CharFontName = "Verdana"
            OggCella.CharColor = RGB(0, 0, 0)
            OggCella.CharHeight = 10
            OggCella.CharWeight = 100

            OggCella.HoriJustify = 0
            OggCella.VertJustify = 2
            OggCella.isTextWrapped = True
            If QualeRiga / 2 = QualeRiga \ 2 Then
                OggCella.CellBackColor = ColorePerSfondoAlternato
            Else
                OggCella.CellBackColor = RGB(255, 255, 255)
            End If


        Catch ex As Exception

        End Try

    End Sub


    Public Sub ColoraCella(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetString(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)

            OggCella.CellBackColor = ColoreSfondoColorato
            OggCella.HoriJustify = 2
            OggCella.VertJustify = 2

        Catch ex As Exception

        End Try

    End Sub

    Public Function ControllaSeCellaColorata(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer) As Boolean
        'In This Worksheet.ChangeCell sono incolonnate le risposte
        'in orizzontale quindi si cerca in riga

        Dim CellaColoreBase As Object

        Try

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            ' The answer colour is read from cell A6 (column 0, row 5), so that cell must carry
            ' the coloured background. Any error leaves the result False.
            CellaColoreBase = OggFoglio.getCellByPosition(0, 5)

            If OggCella.CellBackColor = CellaColoreBase.CellBackColor Then
                ControllaSeCellaColorata = True
            Else
                ControllaSeCellaColorata = False
            End If

        Catch ex As Exception

        End Try

    End Function

    Public Function ControllaSeCellaColorataInFoglioLineare(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer) As Boolean
        'in This Worksheet.ChangeCell sono incolonnate le risposte
        'in verticale quindi si cerca in colonna

        Dim CellaColoreBase As Object

        Try

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            ' Here the reference is cell B6 (column 1, row 5), because the answers run down a
            ' column.
            CellaColoreBase = OggFoglio.getCellByPosition(1, 5)

            If OggCella.CellBackColor = CellaColoreBase.CellBackColor Then
                ControllaSeCellaColorataInFoglioLineare = True
            Else
                ControllaSeCellaColorataInFoglioLineare = False
            End If


        Catch ex As Exception

        End Try

    End Function

    Public Sub ScriviCellaSinistraPerFoglioIndagine(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        'Questa cella viene usata per il solo strumento d'indagine
        'Sotto CharHeight è messo un valore arbitrario uguale in tutte, ma copre anche le esigenze della cella centro
        'se necessario è possibile cambiare il valore senza intaccare le altre celle

        'Sotto CharWeight potrebbe servire 150 per grassetto
        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetString(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            OggCella.CharFontName = "Verdana"
            OggCella.CharColor = RGB(0, 0, 0)
            OggCella.CharHeight = 10
            OggCella.CharWeight = 100

            OggCella.HoriJustify = 0
            OggCella.isTextWrapped = True

        Catch ex As Exception

        End Try

    End Sub

    Public Sub ScriviCellaSinistraGrassettoPerFoglioIndagine(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer, ByVal ContenutoCella As String)

        'Questa cella viene usata per il solo strumento d'indagine
        'Sotto CharHeight è messo un valore arbitrario uguale in tutte, ma copre anche le esigenze della cella centro
        'se necessario è possibile cambiare il valore senza intaccare le altre celle

        'Sotto CharWeight potrebbe servire 150 per grassetto
        Try
            OggFoglio.getCellByPosition(QualeColonna, QualeRiga).SetString(ContenutoCella)

            OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
            OggCella.CharFontName = "Verdana"
            OggCella.CharColor = RGB(0, 0, 0)
            OggCella.CharHeight = 10
            OggCella.CharWeight = 150

            OggCella.HoriJustify = 0
            OggCella.isTextWrapped = True

        Catch ex As Exception

        End Try

    End Sub

    Public Sub ImpostaLarghezzaColonna(ByVal LocQualeColonna As Integer, ByVal LocLarghezzaColonna As Object)
        OggColonna = OggFoglio.getColumns().getByIndex(LocQualeColonna)
        ' Width is in hundredths of a millimetre, e.g. 5000 gives 5 cm. There is no error handling
        ' here, so an invalid index throws.
        OggColonna.Width = LocLarghezzaColonna
    End Sub

    Public Sub ImpostaAltezzaRiga(ByVal LocQualeRiga As Integer, ByVal LocAltezzaRiga As Object)
        OggRiga = OggFoglio.GetRows().getByIndex(LocQualeRiga)
        ' Height is also in hundredths of a millimetre.
        OggRiga.Height = LocAltezzaRiga
    End Sub

    Public Sub AltezzaRigaAutomatica(ByVal LocQualeRiga As Integer)
        OggRiga = OggFoglio.GetRows().getByIndex(LocQualeRiga)
        OggRiga.OptimalHeight = True
    End Sub

    Public Sub RendiInvisibileColonnaCodice(ByVal NumeroColonnaDaNascondere As Integer)
        Dim Colonna As Object


        Try

            Colonna = OggFoglio.getColumns.getByIndex(NumeroColonnaDaNascondere)

            ' The hidden column stays in the sheet and is still written when the file is saved.
            Colonna.IsVisible = False

        Catch ex As Exception

        End Try


    End Sub

    Public Sub SalvaFoglioIndagine(ByVal StringaNomeXls As String)
        Dim args(1) As Object


        Try

            'scrivo un filter da associare al documento
            'che influisce sull'estensione dello stesso
            args(0) = MakePropertyValue("InteractionHandler", "")
            args(1) = MakePropertyValue("FilterName", "MS Excel 97")
            'salvo il documento con il filtro
            OggDocumento.storeToURL(ConvertToUrl(StringaNomeXls), args)
            'chiudo in quanto lo stesso puntatore verrà riutilizzato successivamente
            OggDocumento.close(True)

        Catch ex As Exception
            Try
                OggDocumento.close(True)
            Catch
            End Try
            MsgBox("Impossibile salvare il file " & StringaNomeXls, MsgBoxStyle.Critical, "Salvataggio non riuscito")
        End Try

    End Sub

    Public Sub SalvaSenzaParametri()

        Try

            ' store() writes back to the document's own location and format, then the document is
            ' closed.
            OggDocumento.store()
            OggDocumento.close(True)
        Catch ex As Exception
            Try
                OggDocumento.close(True)
            Catch
            End Try
            MsgBox("Impossibile salvare il foglio.", MsgBoxStyle.Critical, "Salvataggio non riuscito")
        End Try

    End Sub

    Public Sub ChiudiFoglio()

        ' This throws if no document is open.
        OggDocumento.close(True)


    End Sub

    Public Sub UnisciCelle(ByVal Col1 As Integer, ByVal Riga1 As Integer, ByVal Col2 As Integer, ByVal Riga2 As Integer)

        Try

            IntervalloDiCelle = OggFoglio.getCellRangeByPosition(Col1, Riga1, Col2, Riga2)
            ' Both corner cells are included, and the merged range is then centred.
            IntervalloDiCelle.merge(True)
            IntervalloDiCelle.HoriJustify = 2
            IntervalloDiCelle.VertJustify = 2



        Catch ex As Exception

        End Try

    End Sub

    Public Function StringaCella(ByVal QualeColonna As Integer, ByVal QualeRiga As Integer) As String

        OggCella = OggFoglio.getCellByPosition(QualeColonna, QualeRiga)
        ' Appending "" turns a Nothing result into an empty string.
        StringaCella = OggCella.String & ""

    End Function

End Module
