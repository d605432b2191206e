Partial Module Funciones_Globales
    ''' <summary>
    ''' Each character is appended in order. Codes above 31 and carriage return (13) are kept as
    ''' they are. Every other control character, such as tab, line feed or NUL, becomes a space, so
    ''' the result is always as long as the input. Example: "A" &amp; vbLf &amp; "B" gives "A B". An
    ''' empty input gives "".
    ''' </summary>
    Public Function Limpia(ByVal A As String) As String
        Dim i As Long
        Limpia = ""
        For i = 1 To Len(A)
            ' Asc returns the character's code in the current ANSI code page, so accented letters
            ' also land in this first branch and are kept.
            If Asc(Mid$(A, i, 1)) > 31 Then
                Limpia = Limpia & Mid$(A, i, 1)
            ElseIf Asc(Mid$(A, i, 1)) = 13 Then
                Limpia = Limpia & Mid$(A, i, 1)
            Else
                ' This branch is reached only for codes 0 to 31 other than 13, so each such
                ' character ends up as the space from Case Else.
                Select Case Asc(Mid$(A, i, 1))
                    Case 13
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 170
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 186
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 193
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 199
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 201
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 205
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 209
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 211
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 218
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 220
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 225
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 231
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 233
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 237
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 241
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 243
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 250
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case 252
                        Limpia = Limpia & Mid$(A, i, 1)
                    Case Else
                        Limpia = Limpia & " "
                End Select
            End If

        Next

        Exit Function
    End Function
    ''' <summary>
    ''' Builds a key from the numeric value of Usuario plus 900000 and characters 1 to 8 of
    ''' Clave_Pedido. Clave_Pedido needs at least 8 characters: Mid$ past the end returns "", and
    ''' Asc("") throws ArgumentException.
    ''' </summary>
    Public Function Calcula_Nueva_Clave_OJO_Segurity_Online(ByVal Usuario As String, ByVal Clave_Pedido As String) As String
        Dim Encriptado As String
        Dim Clave_Obtenida As String
        Dim Clave_Cytadex As String
        Dim Parte_Clave_Utiliza As String
        Dim Letra As Integer
        Dim Letraasc As Integer
        Dim Cadenaasc As String
        Dim Parte_Caracter As String
        Dim Parte_Numerica As String
        Dim x As Integer

        ' A blank user or requested key returns the fixed "AAAAA" without any calculation.
        If Trim(Usuario) = "" Or Trim(Clave_Pedido) = "" Then
            Calcula_Nueva_Clave_OJO_Segurity_Online = "AAAAA"
            Exit Function
        End If
        Calcula_Nueva_Clave_OJO_Segurity_Online = ""

        ' Val reads the leading number (0 if none), and Str adds a leading space that Trim
        ' removes. Example: "12345678" gives "13245678". A value under 8 digits makes Mid return
        ' "" at the higher positions, so those pairs carry a letter with no digit.
        Encriptado = Trim(Str(Val(Usuario) + 900000)) '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Clave_Cytadex = "" ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Clave_Cytadex = Clave_Pedido ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Clave_Obtenida = ""

        ' The loop visits positions 8, 6 and 4. Each pair is the requested key's character shifted
        ' down one code and forced into A..Z, followed by the digit of Encriptado at the same
        ' position.
        For x = 8 To 3 Step -2
            Letra = Asc(Mid$(Clave_Cytadex, x, 1)) - 1
            ' Any shifted code outside 65..90 is clamped, so digits and punctuation become "A",
            ' and lowercase letters become "Z".
            If Letra < 65 Then
                Letra = 65
            End If
            If Letra > 90 Then
                Letra = 90
            End If
            Letraasc = Letra
            Parte_Caracter = Chr(Letraasc)
            Parte_Caracter = UCase(Parte_Caracter)
            Parte_Numerica = Mid(Encriptado, x, 1)
            Parte_Clave_Utiliza = Parte_Caracter & Parte_Numerica
            Clave_Obtenida = Clave_Obtenida & Parte_Clave_Utiliza
        Next x

        ' The loop visits positions 8, 6, 4 and 2 with the character shifted up one code, clamped
        ' to A..Z and then lowercased. Together with the first loop this gives up to 14
        ' characters.
        For x = 8 To 1 Step -2
            Letra = Asc(Mid$(Clave_Cytadex, x, 1)) + 1
            If Letra < 65 Then
                Letra = 65
            End If
            If Letra > 90 Then
                Letra = 90
            End If
            Letraasc = Letra
            Parte_Caracter = Chr(Letraasc)
            Parte_Caracter = LCase(Parte_Caracter)
            Parte_Numerica = Mid(Encriptado, x, 1)
            Parte_Clave_Utiliza = Parte_Caracter & Parte_Numerica
            Clave_Obtenida = Clave_Obtenida & Parte_Clave_Utiliza
        Next x

        Cadenaasc = ""
        Dim contaxw As Integer
        contaxw = 0
        ' The first 8 characters of Clave_Obtenida are each followed by the next character of
        ' Clave_Pedido, and the rest are appended as they are. Example: user "12345678" with key
        ' "ABCDEFGH" gives "G8E6C4i8g6e4c3", then "GA8BEC6DCE4FiG8Hg6e4c3".
        For x = 1 To Len(Clave_Obtenida)
            If x < 9 Then
                Cadenaasc = Cadenaasc & Mid$(Clave_Obtenida, x, 1)
                contaxw = contaxw + 1
                Cadenaasc = Cadenaasc + Mid$(Clave_Pedido, contaxw, 1)
            Else
                Cadenaasc = Cadenaasc & Mid$(Clave_Obtenida, x, 1)
            End If
        Next x

        Clave_Obtenida = Cadenaasc
        Calcula_Nueva_Clave_OJO_Segurity_Online = Clave_Obtenida
    End Function
    ''' <summary>
    ''' Turns an 8-character order number into an 8-character code. Each code character comes from
    ''' some of the order's digits, multiplied and offset by fixed constants, reduced modulo 35, and
    ''' looked up in the 36-entry Abcdario table.
    ''' </summary>
    Public Function Clave_OJO(ByVal Pedido_Num As String) As String
        Dim wAux As Double
        Dim Abcdario(35) As String
        Dim Clave_ACalcular As String
        Dim Pedido_Numer As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Son 10 bolas para los números 0 al 9 y 26 para las letras.
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Len(Trim(Pedido_Num)) <> 8 Then
            ' A shorter value is left-padded with spaces to 8, and a longer one keeps only its
            ' last 8 characters. Val skips the spaces, so a padded position counts as a missing
            ' digit.
            Pedido_Numer = Right(Space(8) & Pedido_Num, 8)
        Else
            Pedido_Numer = Pedido_Num
        End If
        Abcdario(0) = "Q"
        Abcdario(1) = "W"
        Abcdario(2) = "E"
        Abcdario(3) = "R"
        Abcdario(4) = "T"
        Abcdario(5) = "Y"
        Abcdario(6) = "U"
        Abcdario(7) = "I"
        Abcdario(8) = "O"
        Abcdario(9) = "P"
        Abcdario(10) = "A"
        Abcdario(11) = "S"
        Abcdario(12) = "D"
        Abcdario(13) = "F"
        Abcdario(14) = "G"
        Abcdario(15) = "H"
        Abcdario(16) = "J"
        Abcdario(17) = "K"
        Abcdario(18) = "L"
        Abcdario(19) = "Z"
        Abcdario(20) = "X"
        Abcdario(21) = "C"
        Abcdario(22) = "V"
        Abcdario(23) = "B"
        Abcdario(24) = "N"
        Abcdario(25) = "M"
        Abcdario(26) = "1"
        Abcdario(27) = "2"
        Abcdario(28) = "3"
        Abcdario(29) = "4"
        Abcdario(30) = "5"
        Abcdario(31) = "6"
        Abcdario(32) = "7"
        Abcdario(33) = "8"
        Abcdario(34) = "9"
        Abcdario(35) = "0"
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Clave_ACalcular = ""
        wAux = 0
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 1, 1) & Mid$(Pedido_Numer, 8, 1)) * 16 + 15
        ' Subtracting the integer part leaves the fraction of wAux/35, and multiplying by 35 gives
        ' the remainder, 0 to 34. CInt then rounds this floating value to the nearest index.
        ' Example: "12345678" gives digits "18", so 18*16+15 = 303, and 303 mod 35 = 23 selects
        ' "B".
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 2, 1) & Mid$(Pedido_Numer, 7, 1)) * 25 + 29
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 3, 1) & Mid$(Pedido_Numer, 6, 1)) * 37 + 81
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 4, 1) & Mid$(Pedido_Numer, 5, 1)) * 42 + 72
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' The last four steps combine three or four digits instead of two. For "12345678" the
        ' eight steps give "BTFE2PDK".
        wAux = Val(Mid$(Pedido_Numer, 1, 1) & Mid$(Pedido_Numer, 3, 1) & Mid$(Pedido_Numer, 5, 1) & Mid$(Pedido_Numer, 7, 1)) * 54 + 39
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 2, 1) & Mid$(Pedido_Numer, 4, 1) & Mid$(Pedido_Numer, 6, 1) & Mid$(Pedido_Numer, 8, 1)) * 62 + 48
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 5, 1) & Mid$(Pedido_Numer, 7, 1) & Mid$(Pedido_Numer, 8, 1)) * 79 + 25
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''
        wAux = 0 '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        wAux = Val(Mid$(Pedido_Numer, 6, 1) & Mid$(Pedido_Numer, 8, 1) & Mid$(Pedido_Numer, 7, 1)) * 85 + 72
        wAux = wAux / 35 - Int(wAux / 35)
        wAux = wAux * 35
        Clave_ACalcular = Clave_ACalcular & Abcdario(CInt(wAux))
        ''''''''''''''''''''''''''''''
        Clave_OJO = Clave_ACalcular
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Exit Function
    End Function
    ''' <summary>
    ''' Reverses Encriptado_New. Characters 5 and 6 encode which table was used, and the remaining
    ''' characters are mapped back through that table. Cadena must be at least 6 characters long,
    ''' because otherwise Mid gets a negative length and throws ArgumentException.
    ''' </summary>
    Public Function Desencriptado_New(ByVal Cadena As String) As String
        Dim Cadena2 As String

        Dim letra As String
        Dim slps As String
        Dim nulay As Integer
        Dim nulay_Texto As String
        Dim Letras(19) As String
        Dim ver2 As Integer
        Dim x As Integer

        ' Drops the two marker characters that Encriptado_New inserted after the fourth character.
        Cadena2 = Mid(Cadena, 1, 4) & Mid(Cadena, 7, (Len(Cadena) - 6))
        nulay_Texto = Mid(Cadena, 5, 2)
        ' Position p in each table stands for the character with code p+47. Encriptado_New and
        ' Desencriptado_New must keep identical copies of these tables.
        Letras(0) = "]WGdVIlS@xTt;P5N:eb^3v4y?DYz=KCnUrBfk7H_i6LAu[1Za9jXhMR28qEcbFp`wso\QJOa0mg"
        Letras(1) = "bqzt:STsu8Zbi5cm=Iga_fQF2XC`d1[apjYw\4e?NHMRxGAVl@BO^6L9Uky3hr0onDKWEJPv7];"
        Letras(2) = "P[]kB;ehLUq1mIJGN9CMA?WH@dolR6tfzbp^:FX470QK\uvZaD_8=siT2S3VjO`cybr5xnwEgaY"
        Letras(3) = "lFmyAi:g?Y3ja0c914E]r25BdanwHSDkq[eob;Ct6fzbp^XRW7QIK\uvJLZ@_8=sTGNVOh`xPUM"
        Letras(4) = "X8:i;CO@mz0y5V`kK^]t3r?psFovl4YBT1NRG2LDHUw6[gW9nx7uAZaJQqMIejd\_=bSPEfabch"
        Letras(5) = "yozZml8bB6peN47U3:]0C1hDc@q?uVARg\JiWda^aEbjvfI2Fr9PYMLOKQ`H[5XtsknSTx_G;w="
        Letras(6) = "ZMapWD1Xx?T9RbiLfb802CH]3AOrYvFzjkhoP;dm:Ey_5^e=[\lQV6cGa`uI7gBJtwsUNSK4n@q"
        Letras(7) = "@Q=4NJkScfwDEdgtK0ZqU^z:vYRPXB8n5LImxb[hMapW1?T9bi2CH]3AOrFjo;y_e\lV6Ga`u7s"
        Letras(8) = "NsO\nKhJl;aaLC]Ef^r?U`boFiPYu6qTMS=GQD[tVdHkR@g:c493vybWXwmBe_508j1pZ27AxIz"
        Letras(9) = "aACrDLXIv897b_itTgf2a0Hy1Ox4u=bK]:W[P;UMQ^5?dp`Bw6@3JcESZzVRnsmehFG\YNojklq"
        Letras(10) = "]WGdVIlS@xTt;P5N:eb^3v4y?DYz=KCnUrBfk7H_i6LAu[1Za9jXhMR28qEc€Fp`wso\QJO|0mg"
        Letras(11) = "bqzt:STsu8Z€i5cm=Iga_fQF2XC`d1[|pjYw\4e?NHMRxGAVl@BO^6L9Uky3hr0onDKWEJPv7];"
        Letras(12) = "P[]kB;ehLUq1mIJGN9CMA?WH@dolR6tfz€p^:FX470QK\uvZaD_8=siT2S3VjO`cybr5xnwEg|Y"
        Letras(13) = "lFmyAi:g?Y3ja0c914E]r25Bd|nwHSDkq[eob;Ct6fz€p^XRW7QIK\uvJLZ@_8=sTGNVOh`xPUM"
        Letras(14) = "X8:i;CO@mz0y5V`kK^]t3r?psFovl4YBT1NRG2LDHUw6[gW9nx7uAZ|JQqMIejd\_=€SPEfabch"
        Letras(15) = "yozZml8€B6peN47U3:]0C1hDc@q?uVARg\JiWd|^aEbjvfI2Fr9PYMLOKQ`H[5XtsknSTx_G;w="
        Letras(16) = "ZMapWD1Xx?T9R€iLfb802CH]3AOrYvFzjkhoP;dm:Ey_5^e=[\lQV6cG|`uI7gBJtwsUNSK4n@q"
        Letras(17) = "@Q=4NJkScfwDEdgtK0ZqU^z:vYRPXB8n5LImxb[hMapW1?T9€i2CH]3AOrFjo;y_e\lV6G|`u7s"
        Letras(18) = "NsO\nKhJl;a|LC]Ef^r?U`boFiPYu6qTMS=GQD[tVdHkR@g:c493vy€WXwmBe_508j1pZ27AxIz"
        Letras(19) = "aACrDLXIv897€_itTgf2|0Hy1Ox4u=bK]:W[P;UMQ^5?dp`Bw6@3JcESZzVRnsmehFG\YNojklq"

        ' Each marker character is located in Letras(15), and its position plus 47 gives back the
        ' digit character it was built from. A character not found there is taken as it stands.
        ver2 = InStr(Letras(15), Mid(nulay_Texto, 1, 1))
        slps = ""
        If ver2 > 0 Then
            slps = slps & Chr(ver2 + 47)
        Else
            slps = slps & Mid(nulay_Texto, 1, 1)
        End If

        ver2 = InStr(Letras(15), Mid(nulay_Texto, 2, 1))
        If ver2 > 0 Then
            slps = slps & Chr(ver2 + 47)
        Else
            slps = slps & Mid(nulay_Texto, 2, 1)
        End If

        ' The two recovered digits form the table index. A value outside 0..19 makes Letras(nulay)
        ' throw IndexOutOfRangeException.
        nulay = CInt(Val(slps))

        slps = ""
        For x = 1 To Len(Cadena2)
            letra = ""
            ' Each character's position in the chosen table plus 47 rebuilds the original
            ' character code. Characters absent from the table, such as spaces, were copied
            ' unchanged when encrypting, so they are copied back unchanged.
            ver2 = InStr(Letras(nulay), Mid(Cadena2, x, 1))
            If ver2 > 0 Then
                slps = slps & Chr(ver2 + 47)
            Else
                slps = slps & Mid(Cadena2, x, 1)
            End If
        Next

        Desencriptado_New = slps
    End Function
    ''' <summary>
    ''' Replaces each character with codes 48 to 122 by a character from one randomly chosen table,
    ''' then inserts two marker characters after the fourth character so Desencriptado_New can find
    ''' that table. The output is two characters longer than the input, and the input needs at least
    ''' 4 characters.
    ''' </summary>
    Public Function Encriptado_New(ByVal Cadena As String) As String
        Dim letra As String
        Dim letra2 As Integer
        Dim Cadena2 As String
        Dim Cadena4 As String
        Dim Letras(19) As String
        Dim Random As Integer
        Dim x As Integer

        Cadena2 = Cadena
        ' Randomize seeds Rnd from the system timer, so the same input usually gives different
        ' output on each call.
        Randomize() ' Inicializar generador de números aleatorios.
        ' Int(Rnd()*10) is 0 to 9, and adding 10 gives 10 to 19. Str makes this a 3-character
        ' string such as " 13", so PadLeft does nothing and Right keeps "13". Only tables 10 to 19
        ' are ever used here.
        Random = CInt(Microsoft.VisualBasic.Right(Str(Int(Rnd() * 10) + 10).PadLeft(3, "0"c), 2)) ' Generar randoms
        Cadena4 = ""

        Letras(0) = "]WGdVIlS@xTt;P5N:eb^3v4y?DYz=KCnUrBfk7H_i6LAu[1Za9jXhMR28qEcbFp`wso\QJOa0mg"
        Letras(1) = "bqzt:STsu8Zbi5cm=Iga_fQF2XC`d1[apjYw\4e?NHMRxGAVl@BO^6L9Uky3hr0onDKWEJPv7];"
        Letras(2) = "P[]kB;ehLUq1mIJGN9CMA?WH@dolR6tfzbp^:FX470QK\uvZaD_8=siT2S3VjO`cybr5xnwEgaY"
        Letras(3) = "lFmyAi:g?Y3ja0c914E]r25BdanwHSDkq[eob;Ct6fzbp^XRW7QIK\uvJLZ@_8=sTGNVOh`xPUM"
        Letras(4) = "X8:i;CO@mz0y5V`kK^]t3r?psFovl4YBT1NRG2LDHUw6[gW9nx7uAZaJQqMIejd\_=bSPEfabch"
        Letras(5) = "yozZml8bB6peN47U3:]0C1hDc@q?uVARg\JiWda^aEbjvfI2Fr9PYMLOKQ`H[5XtsknSTx_G;w="
        Letras(6) = "ZMapWD1Xx?T9RbiLfb802CH]3AOrYvFzjkhoP;dm:Ey_5^e=[\lQV6cGa`uI7gBJtwsUNSK4n@q"
        Letras(7) = "@Q=4NJkScfwDEdgtK0ZqU^z:vYRPXB8n5LImxb[hMapW1?T9bi2CH]3AOrFjo;y_e\lV6Ga`u7s"
        Letras(8) = "NsO\nKhJl;aaLC]Ef^r?U`boFiPYu6qTMS=GQD[tVdHkR@g:c493vybWXwmBe_508j1pZ27AxIz"
        Letras(9) = "aACrDLXIv897b_itTgf2a0Hy1Ox4u=bK]:W[P;UMQ^5?dp`Bw6@3JcESZzVRnsmehFG\YNojklq"
        Letras(10) = "]WGdVIlS@xTt;P5N:eb^3v4y?DYz=KCnUrBfk7H_i6LAu[1Za9jXhMR28qEc€Fp`wso\QJO|0mg"
        Letras(11) = "bqzt:STsu8Z€i5cm=Iga_fQF2XC`d1[|pjYw\4e?NHMRxGAVl@BO^6L9Uky3hr0onDKWEJPv7];"
        Letras(12) = "P[]kB;ehLUq1mIJGN9CMA?WH@dolR6tfz€p^:FX470QK\uvZaD_8=siT2S3VjO`cybr5xnwEg|Y"
        Letras(13) = "lFmyAi:g?Y3ja0c914E]r25Bd|nwHSDkq[eob;Ct6fz€p^XRW7QIK\uvJLZ@_8=sTGNVOh`xPUM"
        Letras(14) = "X8:i;CO@mz0y5V`kK^]t3r?psFovl4YBT1NRG2LDHUw6[gW9nx7uAZ|JQqMIejd\_=€SPEfabch"
        Letras(15) = "yozZml8€B6peN47U3:]0C1hDc@q?uVARg\JiWd|^aEbjvfI2Fr9PYMLOKQ`H[5XtsknSTx_G;w="
        Letras(16) = "ZMapWD1Xx?T9R€iLfb802CH]3AOrYvFzjkhoP;dm:Ey_5^e=[\lQV6cG|`uI7gBJtwsUNSK4n@q"
        Letras(17) = "@Q=4NJkScfwDEdgtK0ZqU^z:vYRPXB8n5LImxb[hMapW1?T9€i2CH]3AOrFjo;y_e\lV6G|`u7s"
        Letras(18) = "NsO\nKhJl;a|LC]Ef^r?U`boFiPYu6qTMS=GQD[tVdHkR@g:c493vy€WXwmBe_508j1pZ27AxIz"
        Letras(19) = "aACrDLXIv897€_itTgf2|0Hy1Ox4u=bK]:W[P;UMQ^5?dp`Bw6@3JcESZzVRnsmehFG\YNojklq"


        For x = 1 To Len(Cadena2)
            letra = ""
            letra2 = 0
            ' Code c in 48..122 maps to table position c-47 (1 to 75). Example: "0" (48) takes the
            ' first character of the chosen table.
            If Asc(Mid(Cadena2, x, 1)) > 47 And Asc(Mid(Cadena2, x, 1)) < 123 Then
                letra2 = Asc(Mid(Cadena2, x, 1)) - 47
                letra = Mid(Letras(Random), letra2, 1)
                Cadena4 = Cadena4 & letra
            Else
                ' Cadena and Cadena2 hold the same text, so this copies the unchanged character.
                Cadena4 = Cadena4 & Mid(Cadena, x, 1)
            End If
        Next
        Dim paso As String
        Dim paso1 As String
        Dim paso2 As String
        paso = Trim(Str(Random))
        ' Each digit of the table number becomes a position, its code minus 47, so "13" gives
        ' positions 2 and 4. Desencriptado_New finds those positions in Letras(15) and adds 47 to
        ' get back "1" and "3".
        paso1 = CStr(Asc(Mid(paso, 1, 1)) - 47)
        paso2 = CStr(Asc(Mid(paso, 2, 1)) - 47)
        Dim cdsrl As String
        cdsrl = Mid(Letras(15), CInt(paso1), 1)
        cdsrl = cdsrl & Mid(Letras(15), CInt(paso2), 1)
        Dim JCBS As String
        ' The inserted pair must stay at characters 5 and 6, because Desencriptado_New reads the
        ' pair from there.
        JCBS = Mid(Cadena4, 1, 4) & cdsrl & Mid(Cadena4, 5, (Len(Cadena4) - 4))
        Encriptado_New = JCBS
    End Function
    ''' <summary>
    ''' Normalises a tax identifier. It strips a fixed set of punctuation, removes leading zeros,
    ''' uppercases the result and pads it on the right to at least 12 characters. A longer value is
    ''' not truncated.
    ''' </summary>
    Public Function Limpia_Nif(ByVal NIf01 As String) As String
        Dim NIF_Num As String
        Dim Dev As Integer
        Dim x As Integer
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        NIF_Num = Trim(NIf01) & " "
        NIF_Num = Replace(NIF_Num, ".", "")
        NIF_Num = Replace(NIF_Num, ",", "")
        NIF_Num = Replace(NIF_Num, "-", "")
        NIF_Num = Replace(NIF_Num, ";", "")
        NIF_Num = Replace(NIF_Num, ":", "")
        NIF_Num = Replace(NIF_Num, "_", "")
        NIF_Num = Replace(NIF_Num, "+", "")
        NIF_Num = Replace(NIF_Num, "*", "")
        NIF_Num = Replace(NIF_Num, "¿", "")
        NIF_Num = Replace(NIF_Num, "?", "")
        NIF_Num = Replace(NIF_Num, "=", "")
        NIF_Num = Replace(NIF_Num, "&", "")
        NIF_Num = Replace(NIF_Num, "%", "")
        NIF_Num = Replace(NIF_Num, "$", "")
        NIF_Num = Replace(NIF_Num, "/", "")
        NIF_Num = Replace(NIF_Num, "(", "")
        NIF_Num = Replace(NIF_Num, ")", "")
        NIF_Num = Replace(NIF_Num, "¿", "")
        NIF_Num = Replace(NIF_Num, "¡", "")
        NIF_Num = Replace(NIF_Num, "#", "")
        NIF_Num = Replace(NIF_Num, "@", "")
        NIF_Num = Replace(NIF_Num, "|", "")
        NIF_Num = Replace(NIF_Num, "!", "")
        NIF_Num = Replace(NIF_Num, "ª", "")
        NIF_Num = Replace(NIF_Num, "º", "")
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dev = 0
        ' Dev is the position of the first character that is not "0". Everything before it is
        ' dropped.
        For x = 1 To Len(NIF_Num)
            If Mid$(NIF_Num, x, 1) <> "0" Then
                Dev = x
                Exit For
            End If
        Next
        If Dev > 0 Then
            NIF_Num = Mid$(NIF_Num, Dev, (Len(NIF_Num) - Dev) + 1)
        End If
        ''''''''''''''''''''''''''''''''
        NIF_Num = UCase(NIF_Num.PadRight(12, " "c))
        Limpia_Nif = NIF_Num
        Exit Function
    End Function
    ''' <summary>
    ''' Same punctuation stripping as Limpia_Nif, but it keeps leading zeros and left-pads with
    ''' zeros to 12 characters instead. Example: "b-1234567" gives "0000B1234567".
    ''' </summary>
    Public Function XXX_Limpia_NifConCeros(ByVal NIf01 As String) As String
        Dim NIF_Num As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        NIF_Num = Trim(NIf01) & " "
        NIF_Num = Replace(NIF_Num, ".", "")
        NIF_Num = Replace(NIF_Num, ",", "")
        NIF_Num = Replace(NIF_Num, "-", "")
        NIF_Num = Replace(NIF_Num, ";", "")
        NIF_Num = Replace(NIF_Num, ":", "")
        NIF_Num = Replace(NIF_Num, "_", "")
        NIF_Num = Replace(NIF_Num, "+", "")
        NIF_Num = Replace(NIF_Num, "*", "")
        NIF_Num = Replace(NIF_Num, "¿", "")
        NIF_Num = Replace(NIF_Num, "?", "")
        NIF_Num = Replace(NIF_Num, "=", "")
        NIF_Num = Replace(NIF_Num, "&", "")
        NIF_Num = Replace(NIF_Num, "%", "")
        NIF_Num = Replace(NIF_Num, "$", "")
        NIF_Num = Replace(NIF_Num, "/", "")
        NIF_Num = Replace(NIF_Num, "(", "")
        NIF_Num = Replace(NIF_Num, ")", "")
        NIF_Num = Replace(NIF_Num, "¿", "")
        NIF_Num = Replace(NIF_Num, "¡", "")
        NIF_Num = Replace(NIF_Num, "#", "")
        NIF_Num = Replace(NIF_Num, "@", "")
        NIF_Num = Replace(NIF_Num, "|", "")
        NIF_Num = Replace(NIF_Num, "!", "")
        NIF_Num = Replace(NIF_Num, "ª", "")
        NIF_Num = Replace(NIF_Num, "º", "")
        ''''''''''''''''''''''''''''''''
        NIF_Num = UCase(Trim(NIF_Num)).PadLeft(12, "0"c)
        XXX_Limpia_NifConCeros = NIF_Num
        Exit Function
    End Function
    ''' <summary>
    ''' Applies the same punctuation stripping to a policy number, then trims it, left-pads it with
    ''' zeros to 25 characters and uppercases it. A longer value is not truncated.
    ''' </summary>
    Public Function Limpia_Poliza(ByVal Pol01 As String) As String
        Dim Pol_Num As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        Pol_Num = Trim(Pol01) & " "
        Pol_Num = Replace(Pol_Num, ".", "")
        Pol_Num = Replace(Pol_Num, ",", "")
        Pol_Num = Replace(Pol_Num, "-", "")
        Pol_Num = Replace(Pol_Num, ";", "")
        Pol_Num = Replace(Pol_Num, ":", "")
        Pol_Num = Replace(Pol_Num, "_", "")
        Pol_Num = Replace(Pol_Num, "+", "")
        Pol_Num = Replace(Pol_Num, "*", "")
        Pol_Num = Replace(Pol_Num, "¿", "")
        Pol_Num = Replace(Pol_Num, "?", "")
        Pol_Num = Replace(Pol_Num, "=", "")
        Pol_Num = Replace(Pol_Num, "&", "")
        Pol_Num = Replace(Pol_Num, "%", "")
        Pol_Num = Replace(Pol_Num, "$", "")
        Pol_Num = Replace(Pol_Num, "/", "")
        Pol_Num = Replace(Pol_Num, "(", "")
        Pol_Num = Replace(Pol_Num, ")", "")
        Pol_Num = Replace(Pol_Num, "¿", "")
        Pol_Num = Replace(Pol_Num, "¡", "")
        Pol_Num = Replace(Pol_Num, "#", "")
        Pol_Num = Replace(Pol_Num, "@", "")
        Pol_Num = Replace(Pol_Num, "|", "")
        Pol_Num = Replace(Pol_Num, "!", "")
        Pol_Num = Replace(Pol_Num, "ª", "")
        Pol_Num = Replace(Pol_Num, "º", "")
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Pol_Num = UCase(Trim(Pol_Num).PadLeft(25, "0"c))
        Limpia_Poliza = Pol_Num
        Exit Function
    End Function
    ''' <summary>
    ''' Reads an 8-character DDMMYYYY string and returns it as the integer YYYYMMDD. Example:
    ''' "11223344" gives "33442211", which becomes 33442211.
    ''' </summary>
    Public Function Conforma_Fecha_YYYYMMDD(ByVal Fecha01 As String) As Integer
        Dim Fecha_x As String
        Dim Fecha_y As Integer
        ' Appending 8 spaces guarantees that the Mid calls find their positions even for short or
        ' empty input. The spaces are skipped by Val, so an empty input returns 0.
        Fecha01 = Fecha01 & " ".PadRight(8, " "c)
        Fecha_x = Mid(Fecha01, 5, 4) & Mid(Fecha01, 3, 2) & Mid(Fecha01, 1, 2)
        ' Val stops at the first non-digit, so a separator such as "/" cuts the number short. An
        ' overflow in CInt is ignored here and leaves Fecha_y at 0.
        On Error Resume Next
        Fecha_y = CInt(Val(Fecha_x))
        On Error GoTo 0
        Conforma_Fecha_YYYYMMDD = Fecha_y
    End Function
    ''' <summary>
    ''' Removes only the characters . , - ; and : from a registration plate, keeping inner spaces.
    ''' It then uppercases the value and pads it on the right to 11 characters, counting the
    ''' appended trailing space.
    ''' </summary>
    Public Function Limpia_Matricula(ByVal Matricula01 As String) As String
        Dim Matricula_Num As String
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        Matricula_Num = Trim(Matricula01) & " "
        Matricula_Num = Replace(Matricula_Num, ".", "")
        Matricula_Num = Replace(Matricula_Num, ",", "")
        Matricula_Num = Replace(Matricula_Num, "-", "")
        Matricula_Num = Replace(Matricula_Num, ";", "")
        Matricula_Num = Replace(Matricula_Num, ":", "")
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Matricula_Num = UCase(Matricula_Num.PadRight(11, " "c))
        Limpia_Matricula = Matricula_Num
        Exit Function
    End Function
End Module
