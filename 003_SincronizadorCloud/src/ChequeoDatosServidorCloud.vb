Imports System.IO
Imports Rebex
Imports Rebex.Net
Imports System.Math

Partial Public Class ChequeoDatosServidorCloud
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the proposal search indexes from four fixed-width data files. The whole of
    ''' Propuestas01, 03, 05 and 06 is first read into memory as strings. Each proposal is then
    ''' sliced out by record number and its fields are cut out by width. Nine indexes get one record
    ''' per proposal at the same record number. The dates file gets one record per block of 1000
    ''' proposals. The form's Label1 and ProgressBarControl1 are updated along the way, and the path
    ''' root comes from DIRECTORIO_LOCAL.
    ''' </summary>
    Sub Indexado_Propuestas_New()

        ' These are the four source files. A proposal occupies the same record number in each of
        ' them. Rsp is used only to size Propuestas01 in records; the reads further down rebuild
        ' the same four paths directly from DIRECTORIO_LOCAL.
        Dim Rsp As String = DIRECTORIO_LOCAL + "\Data\Propuestas01.dat"
        Dim Rse As String = DIRECTORIO_LOCAL + "\Data\Propuestas03.dat"
        Dim Rsf As String = DIRECTORIO_LOCAL + "\Data\Propuestas05.dat"
        Dim Rsg As String = DIRECTORIO_LOCAL + "\Data\Propuestas06.dat"

        ' Existing indexes are deleted first because a Random-mode FileOpen on an existing file
        ' keeps its contents. Without the delete, a run with fewer records than the last one would
        ' leave stale records after the new end.
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Lista_REFERENCIAS_Propuestas.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Lista_REFERENCIAS_Propuestas.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_ApeTom.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_ApeTom.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Cumple.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Cumple.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Matric.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Matric.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Nif.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Nif.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NomApe.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NomApe.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Vencim.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Vencim.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_Fechas_Propuestas.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_Fechas_Propuestas.Ind")
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_RefPro.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_RefPro.Ind")

        ' Ten index files are deleted here, and they are the same ten that are given paths below.
        ' An index added later needs both a delete here and a path there, or it keeps records from
        ' the previous run.
        If File.Exists(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NifTom.Ind") Then File.Delete(DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NifTom.Ind")


        ' Each of these paths is opened once below with its own file number. Nine of them hold one
        ' record per proposal. Ke holds the dates in blocks of 1000 proposals per record.
        Dim Dw As String = DIRECTORIO_LOCAL + "\Indices\Lista_REFERENCIAS_Propuestas.Ind"
        Dim De As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_ApeTom.Ind"
        Dim Df As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Cumple.Ind"
        Dim Dj As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Matric.Ind"
        Dim Dk As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Nif.Ind"
        Dim Dl As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NomApe.Ind"
        Dim Do1 As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_Vencim.Ind"
        Dim Dp As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_RefPro.Ind"
        Dim Dn As String = DIRECTORIO_LOCAL + "\Indices\Indices_PRO_NifTom.Ind"
        Dim Ke As String = DIRECTORIO_LOCAL + "\Indices\Indices_Fechas_Propuestas.Ind"

        ' Refresh paints the label before the long blocking work starts.
        Label1.Text = "Conectando con el Servidor paso 20 . . . . "
        Refresh()

        ' Each variable is the record layout of one index. Its Len sets the record length used
        ' when that index is opened in Random mode. Reg_Nif and Reg_Nif_Tomador share a layout but
        ' go to two different files.
        Dim Registro_Fechas As Indexado_General.Estructura_Fecha_Polizas
        Dim Reg_tomador As Indexado_General.Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short
        Dim Reg_propietario As Indexado_General.Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short
        Dim Reg_Fnacimiento As Indexado_General.Estructura_BUSQUEDA_CUMPLEAÑOS_Short
        Dim Reg_Matricula As Indexado_General.Estructura_BUSQUEDA_MATRICULA_Short
        Dim Reg_Nif As Indexado_General.Estructura_BUSQUEDA_NIF_Short
        Dim Reg_Nif_Tomador As Indexado_General.Estructura_BUSQUEDA_NIF_Short
        Dim Reg_BUSQUEDA_REFERENCIA_PROPIA As Indexado_General.Estructura_BUSQUEDA_REFERENCIA_PROPIA_Short
        Dim Reg_Vencimiento As Indexado_General.Estructura_BUSQUEDA_VENCIMIENTO_Short
        Dim Numero_Referencia_de_Busqueda_Propuestas As Referencias_de_Busquedas.Estructura_Busqueda_REFERENCIAS_Propuestas_Short

        ' These hold the fields cut from the current record of each source file. They are reused
        ' on every pass of the loop, and each field is overwritten by the next slice.
        Dim Polizas01 As Modulo_Polizas.Polizas01_Estructura
        Dim Polizas03 As Modulo_Polizas.Polizas03_Estructura
        Dim Polizas05 As Modulo_Polizas.Polizas05_Estructura
        Dim Polizas06 As Modulo_Polizas.Polizas06_Estructura

        ' Each array has 1000 elements (0 to 999), matching the wrap at Enteros = 1000 below.
        ' Changing one without the other either overruns the array or leaves slots unwritten.
        ReDim Registro_Fechas.Fecha_de_Anulación(999)
        ReDim Registro_Fechas.Fecha_de_Carnet_Conducir(999)
        ReDim Registro_Fechas.Fecha_de_Nacimiento(999)
        ReDim Registro_Fechas.Fecha_de_Vencimiento_Poliza(999)
        ReDim Registro_Fechas.Fecha_de_Poliza(999)

        ' Both counters start at zero through the Integer default. They are changed only by the
        ' dates-block logic inside the loop and by the final block write after it.
        Dim Registros_Contador As Integer
        Dim Enteros As Integer

        ' OtraLen is the length of the file being read, OtroLof a Long copy of it, and
        ' Longitud_Leida the length of the string after the read. The three are reused for each of
        ' the four source files in turn.
        Dim OtraLen As Integer
        Dim OtroLof As Long
        Dim Longitud_Leida As Long
        Dim Fi As Integer
        Dim ficheroTXT As Integer
        Dim Linea_ficherTXT As String
        ' Each of these holds the complete contents of one source file as a single string, which
        ' the loop then slices with Mid.
        Dim Sin_Grabar_01 As String
        Dim Sin_Grabar_03 As String
        Dim Sin_Grabar_05 As String
        Dim Sin_Grabar_06 As String

        ' Faltan is the number of blank records needed to bring the per-proposal indexes up to the
        ' next multiple of 500.
        Dim Faltan As Integer

        Dim i27 As Integer

        Dim fich_Polizas01 As Integer
        Dim fich_Polizas03 As Integer
        Dim fich_Polizas05 As Integer
        Dim fich_Polizas06 As Integer

        ' There is no Catch, so an exception anywhere in the indexing still propagates to the
        ' caller. The Finally only makes sure every open file number is released first.
        Try
        ' Each file number is taken from FreeFile right before its own FileOpen. FreeFile returns
        ' the lowest number not in use, so taking two numbers before opening either one would give
        ' the same number twice.
        Dim Fich_Prop_refern As Integer = FreeFile()
        FileClose(Fich_Prop_refern)
        ' Each index is opened in Random mode with its record length taken from its structure, so
        ' FilePut with a record number writes at (record - 1) * length.
        FileOpen(Fich_Prop_refern, Dw, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Numero_Referencia_de_Busqueda_Propuestas))
        ' The tomador index is filled from Apellidos_Nombre_Tomador of Propuestas05, not from the
        ' name fields of Propuestas01.
        Dim fich_tomador As Integer = FreeFile()
        FileClose(fich_tomador)
        FileOpen(fich_tomador, De, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_tomador))
        ' The birthday index holds a four-character key per proposal, taken from FECHA_NACIMIENTO.
        Dim fich_cumple As Integer = FreeFile()
        FileClose(fich_cumple)
        FileOpen(fich_cumple, Df, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_Fnacimiento))
        Dim fich_matr As Integer = FreeFile()
        FileClose(fich_matr)
        FileOpen(fich_matr, Dj, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_Matricula))
        ' The NIF index holds the Propuestas01 Nif after Limpia_Nif.
        Dim fich_nif As Integer = FreeFile()
        FileClose(fich_nif)
        FileOpen(fich_nif, Dk, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_Nif))
        ' Dl, the NomApe index, receives the owner key built from Apellidos and Nombre of
        ' Propuestas01.
        Dim fich_quien As Integer = FreeFile()
        FileClose(fich_quien)
        FileOpen(fich_quien, Dl, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_propietario))
        ' The expiry index holds four characters of VENCIMIENTO_POLIZA from Propuestas03.
        Dim fich_vencimiento As Integer = FreeFile()
        FileClose(fich_vencimiento)
        FileOpen(fich_vencimiento, Do1, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_Vencimiento))

        ' Dp receives Referencia_Propia from Propuestas06, padded to 15 characters.
        Dim fich_prop_Referencia As Integer = FreeFile()
        FileClose(fich_prop_Referencia)
        FileOpen(fich_prop_Referencia, Dp, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_BUSQUEDA_REFERENCIA_PROPIA))

        ' The dates file differs from the others: each record holds five arrays of 1000 dates, so
        ' one record covers 1000 proposals.
        Dim fich_fechas As Integer = FreeFile()
        FileClose(fich_fechas)
        FileOpen(fich_fechas, Ke, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro_Fechas))

        ' Dn receives the tomador NIF from Propuestas05, put through the same Limpia_Nif as the
        ' main NIF index.
        Dim fich_nif_tom As Integer = FreeFile()
        FileClose(fich_nif_tom)
        FileOpen(fich_nif_tom, Dn, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Reg_Nif_Tomador))

        fich_Polizas01 = FreeFile()
        FileClose(fich_Polizas01)
        ' Propuestas01 is opened here only to size it in whole records, then closed again. The
        ' data itself is read below in Binary mode.
        FileOpen(fich_Polizas01, Rsp, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Polizas01))
        ' Fi is the record count of Propuestas01.dat, taken from Len(Polizas01), while the loop
        ' slices that file with the literal 733. The two must agree or every record after the
        ' first is read at the wrong offset. CInt rounds to the nearest whole number, so a
        ' trailing partial record longer than half a record counts as one. For example, 10 records
        ' plus 400 bytes gives 10.55, which rounds to 11.
        Fi = CInt(LOF(fich_Polizas01) / Len(Polizas01))
        ' Only the count Fi is kept from this open. The file number is released before the Binary
        ' read below reopens the same file.
        FileClose(fich_Polizas01)

        ' FileLen returns a Long, and CInt overflows for a file of 2 GB or more. The whole file is
        ' held in memory as one string.
        OtraLen = CInt(FileLen(DIRECTORIO_LOCAL + "\Data\Propuestas01.dat"))
        ' A new file number is taken for each source file because the previous one was closed
        ' right after its read.
        ficheroTXT = FreeFile()
        FileClose(ficheroTXT)
        ' Binary mode reads raw characters with no record structure, so all record boundaries come
        ' from the fixed widths in the loop.
        FileOpen(ficheroTXT, DIRECTORIO_LOCAL + "\Data\Propuestas01.dat", OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
        ' The string is reset before the read. Its content after the concatenation below is
        ' exactly the buffer read from the file.
        Sin_Grabar_01 = ""
        ' In Binary mode, FileGet on a string reads as many characters as the string already
        ' holds. The buffer is therefore pre-filled to the file length so the whole file arrives
        ' in one call.
        Linea_ficherTXT = New String(Chr(32), OtraLen)
        ' A position of -1 means the current position, which is the start of a file that has just
        ' been opened.
        FileGet(ficheroTXT, Linea_ficherTXT, -1)
        Sin_Grabar_01 = Sin_Grabar_01 + Linea_ficherTXT
        FileClose(ficheroTXT)
        OtroLof = OtraLen
        Longitud_Leida = Len(Sin_Grabar_01)
        If OtroLof = Longitud_Leida Then
        End If

        ' Propuestas03 is read the same way. Its own length plays no part in the loop count, which
        ' comes only from Fi.
        OtraLen = CInt(FileLen(DIRECTORIO_LOCAL + "\Data\Propuestas03.dat"))
        ficheroTXT = FreeFile()
        FileClose(ficheroTXT)
        FileOpen(ficheroTXT, DIRECTORIO_LOCAL + "\Data\Propuestas03.dat", OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
        Sin_Grabar_03 = ""
        ' A fresh buffer sized to this file replaces the previous one, so FileGet reads exactly
        ' this file's length.
        Linea_ficherTXT = New String(Chr(32), OtraLen)
        FileGet(ficheroTXT, Linea_ficherTXT, -1)
        Sin_Grabar_03 = Sin_Grabar_03 + Linea_ficherTXT
        FileClose(ficheroTXT)
        OtroLof = OtraLen
        Longitud_Leida = Len(Sin_Grabar_03)
        If OtroLof = Longitud_Leida Then
        End If

        ' Propuestas05 has the widest records, 1940 characters, so it is the largest of the four
        ' strings held in memory.
        OtraLen = CInt(FileLen(DIRECTORIO_LOCAL + "\Data\Propuestas05.dat"))
        ficheroTXT = FreeFile()
        FileClose(ficheroTXT)
        FileOpen(ficheroTXT, DIRECTORIO_LOCAL + "\Data\Propuestas05.dat", OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
        Sin_Grabar_05 = ""
        Linea_ficherTXT = New String(Chr(32), OtraLen)
        FileGet(ficheroTXT, Linea_ficherTXT, -1)
        Sin_Grabar_05 = Sin_Grabar_05 + Linea_ficherTXT
        FileClose(ficheroTXT)
        OtroLof = OtraLen
        Longitud_Leida = Len(Sin_Grabar_05)
        If OtroLof = Longitud_Leida Then
        End If

        ' Propuestas06 is the last source read. After this point all four files are closed and
        ' only the strings remain.
        OtraLen = CInt(FileLen(DIRECTORIO_LOCAL + "\Data\Propuestas06.dat"))
        ficheroTXT = FreeFile()
        FileClose(ficheroTXT)
        FileOpen(ficheroTXT, DIRECTORIO_LOCAL + "\Data\Propuestas06.dat", OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
        Sin_Grabar_06 = ""
        Linea_ficherTXT = New String(Chr(32), OtraLen)
        FileGet(ficheroTXT, Linea_ficherTXT, -1)
        Sin_Grabar_06 = Sin_Grabar_06 + Linea_ficherTXT
        FileClose(ficheroTXT)
        OtroLof = OtraLen
        Longitud_Leida = Len(Sin_Grabar_06)
        If OtroLof = Longitud_Leida Then
        End If


        ' These three drive the progress bar. Valor_Parte_entera_Fi100 is records per bar step,
        ' Asignado counts records since the last step, and Cuantos_he_Barrido is the bar position.
        Dim Valor_Parte_entera_Fi100 As Integer
        Dim Asignado As Integer
        Dim Cuantos_he_Barrido As Integer

        ' The progress step is one bar unit per Fi \ 100 records. For Fi = 1000 the bar moves
        ' every 10 records and ends at 100. When Fi is below 100 the step is 0; Asignado is
        ' already 1 when first compared, so it never equals 0 and the bar stays at 0.
        Valor_Parte_entera_Fi100 = CInt(Int(Fi / 100))
        ' Asignado starts at 0 and is raised before the comparison, so the first step happens on
        ' record Valor_Parte_entera_Fi100 itself. For example, with Fi = 1000 that is record 10.
        Asignado = 0
        Cuantos_he_Barrido = 0
        ProgressBarControl1.Properties.Minimum = 0
        ' The bar runs from 0 to 100, which matches Fi \ 100 steps of one unit each when Fi is a
        ' multiple of 100.
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0

        ' Fi from Propuestas01 alone drives all four files. Record i27 of 01, 03, 05 and 06 is
        ' taken to belong to the same proposal. If 03, 05 or 06 holds fewer records, Mid past the
        ' end returns an empty string and those fields come out blank instead of failing.
        For i27 = 1 To Fi

            ' This counter runs for every record whether or not a step is due. It is reset to 0
            ' only when the bar moves.
            Asignado = Asignado + 1
            If Asignado = Valor_Parte_entera_Fi100 Then
                Cuantos_he_Barrido = Cuantos_he_Barrido + 1
                ' The position equals the number of steps taken so far. For Fi = 1000, record 500
                ' sets it to 50.
                ProgressBarControl1.Position = Cuantos_he_Barrido
                ' DoEvents lets the form repaint and handle input during this long loop on the UI
                ' thread.
                Application.DoEvents()
                ' The reset starts the count of records toward the next bar step.
                Asignado = 0
            End If

            ' These locals are declared inside the loop but are all assigned before use on every
            ' pass, so nothing carries over from the previous record.
            Dim LongitudRegistroPoliza As Integer
            Dim trozo As String
            Dim LongCampo As Integer
            Dim salto As Integer

            ' This width is reassigned to 304, 1940 and 256 further down the loop. It must be set
            ' back to 733 at the start of every pass, which this line does.
            LongitudRegistroPoliza = 733
            Dim Obtenido As String
            ' Mid is 1-based, so record i27 starts at 733 * (i27 - 1) + 1. For example, record 3
            ' starts at character 1467.
            Obtenido = Mid(Sin_Grabar_01, ((LongitudRegistroPoliza * (i27 - 1)) + 1), LongitudRegistroPoliza)
            ' salto is the 1-based start of the next field, advanced by each field's width. Fields
            ' must stay in file order. Inserting or resizing one shifts every later field, and the
            ' widths must total 733.
            salto = 1

            ' Nombre takes characters 1 to 15 of the record and Apellidos 16 to 50. Both feed the
            ' owner key written near the end of the loop.
            LongCampo = 15
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Nombre = trozo
            salto = salto + LongCampo

            LongCampo = 35
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Apellidos = trozo
            salto = salto + LongCampo

            LongCampo = 35
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Direccion = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Poblacion = trozo
            salto = salto + LongCampo

            LongCampo = 6
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CODIGO_POSTAL = trozo
            salto = salto + LongCampo

            LongCampo = 14
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.TELEFONO_CASA = trozo
            salto = salto + LongCampo

            LongCampo = 14
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.TELEFONO_OFICINA = trozo
            salto = salto + LongCampo

            LongCampo = 14
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Fax = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido, salto, LongCampo)
            ' Nif sits at characters 164 to 175 of the 733. It goes through Limpia_Nif before it
            ' is written to the NIF index.
            Polizas01.Nif = trozo
            salto = salto + LongCampo

            LongCampo = 20
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROFESION = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            ' FECHA_NACIMIENTO takes characters 196 to 203. Its first four characters become the
            ' birthday key, and the full value goes to the dates file.
            Polizas01.FECHA_NACIMIENTO = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            ' FECHA_CARNET takes characters 204 to 211. It is used only in the dates file, not in
            ' any per-proposal index.
            Polizas01.FECHA_CARNET = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.COMPAÑIA = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.RAMO = trozo
            salto = salto + LongCampo

            LongCampo = 25
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.POLIZA_NUMERO = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            ' FECHA_POLIZA takes characters 282 to 289 and is stored only in the dates file.
            Polizas01.FECHA_POLIZA = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CLASE = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.MARCA = trozo
            salto = salto + LongCampo

            LongCampo = 18
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Modelo = trozo
            salto = salto + LongCampo

            LongCampo = 11
            trozo = Mid(Obtenido, salto, LongCampo)
            ' MATRICULA takes characters 322 to 332. It is 11 characters wide, the same width the
            ' padding records later use for the plate index.
            Polizas01.MATRICULA = trozo
            salto = salto + LongCampo

            LongCampo = 10
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.COBERTURA = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.propietario = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_FN = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_FC = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_NIF = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUCTOR = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_FN = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_FC = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_NIF = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.DOMICILIA = trozo
            salto = salto + LongCampo

            LongCampo = 23
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.BANCO = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.DIRECCION_BANCO = trozo
            salto = salto + LongCampo

            LongCampo = 23
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.POBLACION_BANCO = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CODIGO_POSTAL_BANCO = trozo
            salto = salto + LongCampo

            LongCampo = 23
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.NUMERO_DE_CUENTA = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.FORMA_DE_PAGO = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.SITUACION_POLIZA = trozo
            salto = salto + LongCampo

            LongCampo = 4
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.SUB_AGENTE = trozo
            salto = salto + LongCampo

            LongCampo = 6
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.NOTAS = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.VACIO_OLD = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Indica_Nota_Creda_en_Satelite = trozo
            salto = salto + LongCampo

            LongCampo = 25
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Provincia = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.NUMERO_NOTA = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Año_cartera = trozo
            salto = salto + LongCampo

            LongCampo = 3
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.BORRADO = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.NUMERO_DIVERSOS = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.NUMERO_VIDA = trozo
            salto = salto + LongCampo

            LongCampo = 6
            trozo = Mid(Obtenido, salto, LongCampo)
            ' REFERENCIA takes characters 628 to 633. At six characters it fits in the Integer
            ' that CInt(Val(...)) produces for the reference index.
            Polizas01.REFERENCIA = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.FECHA_AVISO = trozo
            salto = salto + LongCampo

            LongCampo = 10
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Codigo_Cliente_ZURICH = trozo
            salto = salto + LongCampo

            LongCampo = 10
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Codigo_Tomador_ZURICH = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_ESTADO_CIVIL = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_PROFESION = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.PROPI_CODIGO_POSTAL = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_ESTADO_CIVIL = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_PROFESION = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUC_CODIGO_POSTAL = trozo
            salto = salto + LongCampo

            LongCampo = 20
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Ampliacion_Nombre_PROPIETARIO = trozo
            salto = salto + LongCampo

            LongCampo = 20
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.CONDUCTOR = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Fecha_Adquisicion_Vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Lugar_de_Expedicion_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Sexo_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Estado_Civil_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido, salto, LongCampo)
            Polizas01.Profesion_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 4
            trozo = Mid(Obtenido, salto, LongCampo)
            ' This is the last field of the 733-character record, so salto is not advanced.
            Polizas01.IBAN_Bancario = trozo

            'Polizas03
            LongitudRegistroPoliza = 304
            Dim Obtenido3 As String
            ' Propuestas03 records are 304 characters wide and share the record numbering of
            ' Propuestas01.
            Obtenido3 = Mid(Sin_Grabar_03, ((LongitudRegistroPoliza * (i27 - 1)) + 1), LongitudRegistroPoliza)
            salto = 1

            ' The seven DIV_CONCEPTO fields take characters 1 to 105, and the seven DIV_CAPITAL
            ' fields take 106 to 189.
            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO5 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO6 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO7 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO8 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO9 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO10 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CONCEPTO11 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL5 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL6 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL7 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL8 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL9 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL10 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.DIV_CAPITAL11 = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.CAPITAL_POLIZA = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido3, salto, LongCampo)
            ' VENCIMIENTO_POLIZA takes characters 205 to 212. It feeds both the four-character
            ' expiry key and the expiry date in the dates file.
            Polizas03.VENCIMIENTO_POLIZA = trozo
            salto = salto + LongCampo

            LongCampo = 14
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.Movil = trozo
            salto = salto + LongCampo

            LongCampo = 35
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.E_Mail = trozo
            salto = salto + LongCampo

            LongCampo = 6
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.Numero_Cliente_NO_UTILIZADO = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido3, salto, LongCampo)
            ' FECHA_ANULACIÓN takes characters 268 to 275 and is used only in the dates file.
            Polizas03.FECHA_ANULACIÓN = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido3, salto, LongCampo)
            Polizas03.FRANQUICIA = trozo
            salto = salto + LongCampo

            LongCampo = 17
            trozo = Mid(Obtenido3, salto, LongCampo)
            ' Bastidor_Auto takes characters 288 to 304, the end of the record, so salto is not
            ' advanced after it.
            Polizas03.Bastidor_Auto = trozo

            'Rsf
            LongitudRegistroPoliza = 1940
            Dim Obtenido5 As String
            ' Propuestas05 records are 1940 characters wide; the first five fields alone take 1740
            ' of them.
            Obtenido5 = Mid(Sin_Grabar_05, ((LongitudRegistroPoliza * (i27 - 1)) + 1), LongitudRegistroPoliza)
            salto = 1

            LongCampo = 600
            trozo = Mid(Obtenido5, salto, LongCampo)
            ' Numero_Suplemento takes characters 1 to 600. The five supplement fields together run
            ' to character 1740.
            Polizas05.Numero_Suplemento = trozo
            salto = salto + LongCampo

            LongCampo = 160
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Fecha_Suplemento = trozo
            salto = salto + LongCampo

            LongCampo = 240
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Capital_Asegurado_del_Suplemento = trozo
            salto = salto + LongCampo

            LongCampo = 240
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Prima_del_Suplemento = trozo
            salto = salto + LongCampo

            LongCampo = 500
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Ramo_del_Suplemento = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Prima_de_la_Póliza = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Conductor_Ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 2
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Numero_de_Hijos = trozo
            salto = salto + LongCampo

            LongCampo = 10
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Estado_civil = trozo
            salto = salto + LongCampo

            LongCampo = 15
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Color_Vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 50
            trozo = Mid(Obtenido5, salto, LongCampo)
            ' Apellidos_Nombre_Tomador takes characters 1810 to 1859. It is 50 wide like the
            ' tomador key, so after Trim the PadRight only refills what trimming removed.
            Polizas05.Apellidos_Nombre_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido5, salto, LongCampo)
            ' Nif_Tomador takes characters 1860 to 1871 and feeds the tomador NIF index.
            Polizas05.Nif_Tomador = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Nif_OCASIONAL_1 = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Fecha_Nacimiento_Ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Fecha_Carnet_Ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Version_de_Vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Ocasional1_CODIGO_POSTAL = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido5, salto, LongCampo)
            Polizas05.Ocasional2_CODIGO_POSTAL = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido5, salto, LongCampo)
            ' SIN_UTILIZAR is character 1940, the last of the record, so salto is not advanced.
            Polizas05.SIN_UTILIZAR = trozo

            'Rsg

            LongitudRegistroPoliza = 256
            Dim Obtenido6 As String
            ' Propuestas06 records are 256 characters wide and must total that width, like the
            ' other layouts.
            Obtenido6 = Mid(Sin_Grabar_06, ((LongitudRegistroPoliza * (i27 - 1)) + 1), LongitudRegistroPoliza)
            salto = 1

            LongCampo = 15
            trozo = Mid(Obtenido6, salto, LongCampo)
            ' Referencia_Propia takes characters 1 to 15 of the 256-character Propuestas06 record.
            Polizas06.Referencia_Propia = trozo
            salto = salto + LongCampo

            LongCampo = 41
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Fecha_Compañia_Descargada = trozo
            salto = salto + LongCampo

            LongCampo = 4
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Potencia_Fiscal = trozo
            salto = salto + LongCampo

            LongCampo = 4
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Año_Construccion = trozo
            salto = salto + LongCampo

            LongCampo = 5
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Metros_Cuadrados = trozo
            salto = salto + LongCampo

            LongCampo = 52
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.CAUSA_DEL_AVISO = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.PMA = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Fecha_Matriculacion = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Servicio_Particular_o_Publico = trozo
            salto = salto + LongCampo

            LongCampo = 30
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Conductor_Ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 12
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Nif_OCASIONAL_2 = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Fecha_Nacimiento_Ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 8
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Fecha_Carnet_Ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Tipo_de_Vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ocasional1_ESTADO_CIVIL = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ocasional1_PROFESION = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Uso_del_Vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Aparca_el_vehiculo = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Sexo_Propietario = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Sexo_Conductor = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Sexo_Conductor_ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Sexo_Conductor_ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Lugar_Expedicion_Propietario = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Lugar_Expedicion_Conductor = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Lugar_Expedicion_Ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Lugar_Expedicion_Ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            ' Kilometros is character 210. The single-character flags before it fill characters
            ' 197 to 209.
            Polizas06.Kilometros = trozo
            salto = salto + LongCampo

            LongCampo = 20
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ampliado_Conductor_Ocasional_1 = trozo
            salto = salto + LongCampo

            LongCampo = 20
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ampliado_Conductor_Ocasional_2 = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ocasional2_ESTADO_CIVIL = trozo
            salto = salto + LongCampo

            LongCampo = 1
            trozo = Mid(Obtenido6, salto, LongCampo)
            Polizas06.Ocasional2_PROFESION = trozo
            salto = salto + LongCampo

            LongCampo = 4
            trozo = Mid(Obtenido6, salto, LongCampo)
            ' SIN_UTILIZAR takes characters 253 to 256, closing the record, so salto is not
            ' advanced.
            Polizas06.SIN_UTILIZAR = trozo


            ' Val stops at the first character it cannot read as a number. A blank or non-numeric
            ' REFERENCIA therefore indexes as 0.
            Numero_Referencia_de_Busqueda_Propuestas.Propuestas = CInt(Val(Polizas01.REFERENCIA))
            ' Every index is written at record i27, so an index record number is also the
            ' proposal's record number in the data files.
            FilePut(Fich_Prop_refern, Numero_Referencia_de_Busqueda_Propuestas, i27)

            ' Pato holds the upper-cased own reference before it is padded for the index record.
            Dim Pato As String

            ' Values are upper-cased, trimmed and right-padded to 50 characters so every key has
            ' the same fixed width and case for comparison.
            Reg_tomador.Value = UCase(Trim(Polizas05.Apellidos_Nombre_Tomador)).PadRight(50, " "c)
            ' The tomador key lands at record i27 of its index, so a match found there leads
            ' straight to record i27 of all four data files.
            FilePut(fich_tomador, Reg_tomador, i27)

            ' Only the first four characters of FECHA_NACIMIENTO are kept, which is the birth-year
            ' key named for this index.
            Reg_Fnacimiento.Value = Mid(Polizas01.FECHA_NACIMIENTO, 1, 4)
            ' Only one value per proposal is written here, so the birthday index has as many
            ' records as there are proposals plus padding.
            FilePut(fich_cumple, Reg_Fnacimiento, i27)

            ' The plate and both NIF keys are built by helper functions instead of the UCase and
            ' Trim used for the name keys, so their exact format is decided there. The padding
            ' records later use widths 11 and 12 for these keys.
            Reg_Matricula.Value = Limpia_Matricula(Polizas01.MATRICULA)
            FilePut(fich_matr, Reg_Matricula, i27)

            ' Both NIF indexes go through the same Limpia_Nif, so a value found in one can be
            ' compared with the other.
            Reg_Nif.Value = Limpia_Nif(Polizas01.Nif)
            FilePut(fich_nif, Reg_Nif, i27)

            ' The owner key is surname, then a space, then first name, so searches on it match by
            ' surname first.
            Reg_propietario.Value = UCase(Trim(Polizas01.Apellidos) + " " + Trim(Polizas01.Nombre)).PadRight(50, " "c)
            ' The owner key takes the names from Propuestas01, while the tomador key above takes
            ' them from Propuestas05.
            FilePut(fich_quien, Reg_propietario, i27)

            ' As with the birth key, only the first four characters of VENCIMIENTO_POLIZA are
            ' indexed.
            Reg_Vencimiento.Value = Mid(Polizas03.VENCIMIENTO_POLIZA, 1, 4)
            ' Only four characters of the expiry date are indexed. The full date goes into the
            ' dates block below.
            FilePut(fich_vencimiento, Reg_Vencimiento, i27)

            ' Referencia_Propia is upper-cased but not trimmed. Its 15-character slice already
            ' matches the 15-character pad below.
            Pato = UCase(Polizas06.Referencia_Propia)

            ' Because Pato is already 15 characters wide from its slice, this PadRight changes it
            ' only when the slice was short, which happens when Propuestas06 ends early.
            Reg_BUSQUEDA_REFERENCIA_PROPIA.Value = Pato.PadRight(15, " "c)
            FilePut(fich_prop_Referencia, Reg_BUSQUEDA_REFERENCIA_PROPIA, i27)

            ' Each of the nine per-proposal index writes happens exactly once per record i27,
            ' which keeps all nine files aligned record for record.
            Reg_Nif_Tomador.Value = Limpia_Nif(Polizas05.Nif_Tomador)
            FilePut(fich_nif_tom, Reg_Nif_Tomador, i27)

            ' Enteros is the slot from 0 to 999 inside the current 1000-proposal block of the
            ' dates file. It starts at 0 because an Integer defaults to zero. Proposal n lands in
            ' dates record ((n - 1) \ 1000) + 1, slot (n - 1) Mod 1000. For example, proposal 2500
            ' goes to record 3, slot 499.
            Registro_Fechas.Fecha_de_Anulación(Enteros) = Conforma_Fecha_YYYYMMDD(Polizas03.FECHA_ANULACIÓN)
            ' All five arrays use the same slot, so one slot across the arrays describes one
            ' proposal. The dates come from two files: carnet, birth and policy dates from
            ' Propuestas01, and cancellation and expiry from Propuestas03.
            Registro_Fechas.Fecha_de_Carnet_Conducir(Enteros) = Conforma_Fecha_YYYYMMDD(Polizas01.FECHA_CARNET)
            Registro_Fechas.Fecha_de_Nacimiento(Enteros) = Conforma_Fecha_YYYYMMDD(Polizas01.FECHA_NACIMIENTO)
            Registro_Fechas.Fecha_de_Poliza(Enteros) = Conforma_Fecha_YYYYMMDD(Polizas01.FECHA_POLIZA)
            Registro_Fechas.Fecha_de_Vencimiento_Poliza(Enteros) = Conforma_Fecha_YYYYMMDD(Polizas03.VENCIMIENTO_POLIZA)

            ' The slot advances after all five dates are stored. Enteros therefore also counts how
            ' many slots of the current block are filled.
            Enteros = Enteros + 1
            ' A full block is written only when all 1000 slots are filled. Registros_Contador is
            ' incremented before the FilePut, so the first block goes to record 1.
            If Enteros = 1000 Then
                ' The slot resets but the arrays are not cleared. The next block overwrites them
                ' slot by slot, and the tail clearing after the loop handles a block that is not
                ' completely filled.
                Enteros = 0
                Registros_Contador = Registros_Contador + 1
                ' Full blocks go to records 1, 2, 3 and so on in order. For Fi = 2500, records 1
                ' and 2 are written here, holding proposals 1 to 1000 and 1001 to 2000.
                FilePut(fich_fechas, Registro_Fechas, Registros_Contador)
            End If

        Next i27


        ' Division fixes the padding granularity of the nine per-proposal indexes. Only these
        ' indexes depend on it, not the dates file.
        Dim Division As Integer

        ' For Fi = 1000 the test finds no remainder and no padding is written. For Fi = 1001 it
        ' pads 499 records, up to record 1500.
        Division = 500
        ' The nine one-record-per-proposal indexes are padded with blank records up to a multiple
        ' of 500. When Fi is already a multiple of 500, nothing is added. The dates file is not
        ' padded here; it is filled out by its own 1000-slot blocks below.
        If (Fi / Division) - Int(Fi / Division) > 0 Then

            ' Faltan is the gap to the next multiple of 500. For Fi = 1250, 1250 Mod 500 = 250,
            ' and 500 - 250 = 250.
            Faltan = Division - (Fi Mod Division)

            ' This writes Faltan records, from Fi + 1 through Fi + Faltan. For Fi = 1250
            ' that is records 1251 to 1500.
            For i27 = Fi + 1 To (Fi + Faltan)

                ' Padding records hold 0 or spaces of each key's width, so no real search value
                ' matches them.
                Numero_Referencia_de_Busqueda_Propuestas.Propuestas = 0
                ' The reference index pads with 0, which is also what a blank REFERENCIA indexes
                ' as through Val.
                FilePut(Fich_Prop_refern, Numero_Referencia_de_Busqueda_Propuestas, i27)

                ' The padding widths repeat each key's width: 50 for the name keys, 4 for year
                ' keys, 11 for plate, 12 for NIF and 15 for own reference. A width change in a key
                ' must be made here too.
                Reg_tomador.Value = Space(50)
                FilePut(fich_tomador, Reg_tomador, i27)

                Reg_Fnacimiento.Value = Space(4)
                FilePut(fich_cumple, Reg_Fnacimiento, i27)

                ' Limpia_Matricula's output width and this padding width must stay consistent for
                ' the plate index records to be comparable.
                Reg_Matricula.Value = Space(11)
                FilePut(fich_matr, Reg_Matricula, i27)

                Reg_Nif.Value = Space(12)
                FilePut(fich_nif, Reg_Nif, i27)

                Reg_propietario.Value = Space(50)
                FilePut(fich_quien, Reg_propietario, i27)

                Reg_Vencimiento.Value = Space(4)
                FilePut(fich_vencimiento, Reg_Vencimiento, i27)

                Reg_BUSQUEDA_REFERENCIA_PROPIA.Value = Space(15)
                FilePut(fich_prop_Referencia, Reg_BUSQUEDA_REFERENCIA_PROPIA, i27)

                ' This is the last of the nine padded indexes. The dates file is handled
                ' separately just below.
                Reg_Nif_Tomador.Value = Space(12)
                FilePut(fich_nif_tom, Reg_Nif_Tomador, i27)

            Next i27

        End If

        'Rellena los ficheros que faltan
        '-------------------------------------


        For i27 = Enteros To 999
            ' i27 is reused as a slot index here. Slots from Enteros to 999 still hold dates from
            ' the previous full block and are zeroed so they are not saved again. For Fi = 2500,
            ' Enteros is 500 and slots 500 to 999 are cleared.
            Registro_Fechas.Fecha_de_Anulación(i27) = 0
            Registro_Fechas.Fecha_de_Carnet_Conducir(i27) = 0
            Registro_Fechas.Fecha_de_Nacimiento(i27) = 0
            Registro_Fechas.Fecha_de_Poliza(i27) = 0
            Registro_Fechas.Fecha_de_Vencimiento_Poliza(i27) = 0
        Next i27

        ' The last, partial block is always written. When Fi is an exact multiple of 1000, Enteros
        ' is 0 here, so this writes one extra block whose slots are all zero.
        Registros_Contador = Registros_Contador + 1
        ' This writes the final dates block right after the full ones. For Fi = 2500 it goes to
        ' record 3 with proposals 2001 to 2500 in slots 0 to 499.
        FilePut(fich_fechas, Registro_Fechas, Registros_Contador)


        ' Each index is closed explicitly here on the normal path. The FileClose() in Finally also
        ' covers these file numbers when an exception leaves the Try early.
        FileClose(fich_tomador)
        FileClose(fich_cumple)
        FileClose(fich_fechas)
        FileClose(fich_matr)
        FileClose(fich_nif)
        FileClose(fich_quien)
        FileClose(Fich_Prop_refern)
        FileClose(fich_prop_Referencia)
        FileClose(fich_vencimiento)
        FileClose(fich_nif_tom)
        FileClose(fich_Polizas01)
        FileClose(fich_Polizas03)
        FileClose(fich_Polizas05)
        FileClose(fich_Polizas06)


        ' With no arguments, FileClose closes every file this code opened with FileOpen, including
        ' any of the handles above still open.
        Finally
            FileClose()
        End Try

    End Sub

End Class
