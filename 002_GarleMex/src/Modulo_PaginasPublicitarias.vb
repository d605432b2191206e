' Declares page layout records and two shared indexes. For each element placed on a page, the
' records hold its pixel rectangle and whether it shows. Text elements also carry colours and
' text, and image elements carry a file path. The structures only hold data, and other code fills
' and reads them. _INMUEBLE and its companion _INMUEBLE_Ampliacion split each colour into R, G and
' B bytes and add font and Z fields. _OLD, _NEW and _TRANSITO use Color values instead. _NEW has
' the same fields as a _TRANSITO, which nests an _OLD and adds the title and explanation blocks
' after it.
Imports System.Data.OleDb
Imports System.Object


''' <summary>
''' Members of a VB Module are shared across the project without qualification, so both indexes and
''' all five structure types can be reached from any form or module. There is exactly one copy of
''' each index per running program.
''' </summary>
Module Modulo_PaginasPublicitarias

#Region " Declaraciones "

    ' indice del modelo de pagina publicitaria seleccionado
    Public NumeroModelo_PaginaPublicitaria As Integer = 0
    ''' <summary>
    ''' Companion index to NumeroModelo_PaginaPublicitaria. Both start at 0 and nothing in this
    ''' module changes them, so code that reads them before some other part of the program sets them
    ''' gets 0.
    ''' </summary>
    Public NumeroInmueble_PaginaPublicitaria As Integer = 0

#End Region

#Region " Estructura interface  dispositivos de salida ( Pantalla - Papel ) "

#Region " VACIO "

    ''' <summary>
    ''' Structures are value types, so assigning a record to another variable or passing it ByVal
    ''' copies every field, and edits to the copy never reach the original. In a freshly declared
    ''' record every Integer, Byte and Single is 0, every _Visible is False and every String is
    ''' Nothing. VBFixedString does not initialise or pad a field in memory. It only fixes the width
    ''' the VB runtime's FilePut, FileGet and Len use, and those write fields in declaration order.
    ''' Inserting, removing or reordering fields therefore changes the stored record layout.
    ''' </summary>
    Public Structure Estructura_PaginaPublicitaria_INMUEBLE

        ' ( entero ) : corresponde la coordenada "X" en pixels 
        ' ( entero ) : corresponde la coordenada "Y" en pixels 
        ' ( entero ) : corresponde la coordenada "W" en pixels 
        ' ( entero ) : corresponde la coordenada "H" en pixels 
        ' ( logica ) : indica si el control esta oculto o visible, True = visible / false = oculto

        'PAGINA 01
        Public Logo_X As Integer
        Public Logo_Y As Integer
        Public Logo_W As Integer
        Public Logo_H As Integer
        Public Logo_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Logo_RutayFichero As String


        ''' <summary>
        ''' The full text-element pattern, repeated for the 20 text elements of this structure:
        ''' rectangle, visibility, fore and back colour as R, G, B bytes, font size and name, Z
        ''' index and text. Each colour channel is a Byte, so it spans 0 to 255 and no alpha is
        ''' stored. The default of three zero bytes is black.
        ''' </summary>
        Public NombreInmobiliaria_X As Integer
        Public NombreInmobiliaria_Y As Integer
        ''' <summary>
        ''' Width and height in pixels. The element spans from X to X plus W, so X 10 with W 200
        ''' reaches 210. Nothing here keeps W or H positive, and 0 gives an empty area.
        ''' </summary>
        Public NombreInmobiliaria_W As Integer
        Public NombreInmobiliaria_H As Integer
        Public NombreInmobiliaria_Visible As Boolean
        ' ( Byte ) : corresponde a R-G-B de la propiedad ForeColor 
        Public NombreInmobiliaria_ForeColor_R As Byte
        Public NombreInmobiliaria_ForeColor_G As Byte
        Public NombreInmobiliaria_ForeColor_B As Byte
        ''' <summary>
        ''' The back colour uses the same three-byte form as the fore colour. All three bytes must
        ''' come from the same element's set; for example, 255, 255, 255 is white.
        ''' </summary>
        Public NombreInmobiliaria_BackColor_R As Byte
        Public NombreInmobiliaria_BackColor_G As Byte
        Public NombreInmobiliaria_BackColor_B As Byte
        ' ( flotante ) : corresponde a la pripiedad fontsize de un tipo de contorl ( label-textbox-memotext )
        Public NombreInmobiliaria_FontSize As Single
        ' ( cadena ) : corresponde a la pripiedad Fontname de un tipo de control ( Label-TextBox-MemoText )
        <VBFixedString(50)> Public NombreInmobiliaria_FontName As String
        ' ( entero ) : corresponde al orden Z index en en que se inserta en el control contenedor Picture Page
        Public NombreInmobiliaria_Z As Integer
        ' ( cadena ) : corresponde al texto de contenido
        <VBFixedString(100)> Public NombreInmobiliaria_Text As String


        ''' <summary>
        ''' Same fifteen-field pattern as NombreInmobiliaria with only the prefix changed. A change
        ''' to the pattern has to be repeated in every block to keep the blocks parallel.
        ''' </summary>
        Public DireccionInmobiliaria_X As Integer
        Public DireccionInmobiliaria_Y As Integer
        Public DireccionInmobiliaria_W As Integer
        Public DireccionInmobiliaria_H As Integer
        Public DireccionInmobiliaria_Visible As Boolean
        Public DireccionInmobiliaria_ForeColor_R As Byte
        Public DireccionInmobiliaria_ForeColor_G As Byte
        Public DireccionInmobiliaria_ForeColor_B As Byte
        Public DireccionInmobiliaria_BackColor_R As Byte
        Public DireccionInmobiliaria_BackColor_G As Byte
        Public DireccionInmobiliaria_BackColor_B As Byte
        Public DireccionInmobiliaria_FontSize As Single
        <VBFixedString(50)> Public DireccionInmobiliaria_FontName As String
        Public DireccionInmobiliaria_Z As Integer
        <VBFixedString(100)> Public DireccionInmobiliaria_Text As String


        ''' <summary>
        ''' Telephone block, identical in shape and widths to the address block above it.
        ''' </summary>
        Public TelefonoInmobiliaria_X As Integer
        Public TelefonoInmobiliaria_Y As Integer
        Public TelefonoInmobiliaria_W As Integer
        Public TelefonoInmobiliaria_H As Integer
        Public TelefonoInmobiliaria_Visible As Boolean
        Public TelefonoInmobiliaria_ForeColor_R As Byte
        Public TelefonoInmobiliaria_ForeColor_G As Byte
        Public TelefonoInmobiliaria_ForeColor_B As Byte
        Public TelefonoInmobiliaria_BackColor_R As Byte
        Public TelefonoInmobiliaria_BackColor_G As Byte
        Public TelefonoInmobiliaria_BackColor_B As Byte
        Public TelefonoInmobiliaria_FontSize As Single
        <VBFixedString(50)> Public TelefonoInmobiliaria_FontName As String
        Public TelefonoInmobiliaria_Z As Integer
        <VBFixedString(100)> Public TelefonoInmobiliaria_Text As String


        ''' <summary>
        ''' Same pattern again. Its text is a 100-character string like the others, so nothing here
        ''' restricts it to digits.
        ''' </summary>
        Public CodigoPostalInmobiliaria_X As Integer
        Public CodigoPostalInmobiliaria_Y As Integer
        Public CodigoPostalInmobiliaria_W As Integer
        Public CodigoPostalInmobiliaria_H As Integer
        Public CodigoPostalInmobiliaria_Visible As Boolean
        Public CodigoPostalInmobiliaria_ForeColor_R As Byte
        Public CodigoPostalInmobiliaria_ForeColor_G As Byte
        Public CodigoPostalInmobiliaria_ForeColor_B As Byte
        Public CodigoPostalInmobiliaria_BackColor_R As Byte
        Public CodigoPostalInmobiliaria_BackColor_G As Byte
        Public CodigoPostalInmobiliaria_BackColor_B As Byte
        Public CodigoPostalInmobiliaria_FontSize As Single
        <VBFixedString(50)> Public CodigoPostalInmobiliaria_FontName As String
        Public CodigoPostalInmobiliaria_Z As Integer
        <VBFixedString(100)> Public CodigoPostalInmobiliaria_Text As String


        ''' <summary>
        ''' Box element with geometry and visibility but no text or font.
        ''' </summary>
        Public CuadroVentaAlquiler_X As Integer
        Public CuadroVentaAlquiler_Y As Integer
        Public CuadroVentaAlquiler_W As Integer
        Public CuadroVentaAlquiler_H As Integer
        Public CuadroVentaAlquiler_Visible As Boolean
        ''' <summary>
        ''' This colour is kept as a 10-character string rather than the R, G, B bytes used
        ''' elsewhere in this structure. This module does not define the format that string holds.
        ''' </summary>
        <VBFixedString(10)> Public CuadroVentaAlquiler_Color As String


        ''' <summary>
        ''' Another full text element. Like every other element, its text is stored as a string and
        ''' is not parsed into a number anywhere in this module.
        ''' </summary>
        Public TipoeImporte_X As Integer
        Public TipoeImporte_Y As Integer
        Public TipoeImporte_W As Integer
        Public TipoeImporte_H As Integer
        Public TipoeImporte_Visible As Boolean
        Public TipoeImporte_ForeColor_R As Byte
        Public TipoeImporte_ForeColor_G As Byte
        Public TipoeImporte_ForeColor_B As Byte
        Public TipoeImporte_BackColor_R As Byte
        Public TipoeImporte_BackColor_G As Byte
        Public TipoeImporte_BackColor_B As Byte
        Public TipoeImporte_FontSize As Single
        <VBFixedString(50)> Public TipoeImporte_FontName As String
        ''' <summary>
        ''' Z is stored per element as a plain integer. The structure does not stop two elements
        ''' from sharing a value.
        ''' </summary>
        Public TipoeImporte_Z As Integer
        <VBFixedString(100)> Public TipoeImporte_Text As String


        ''' <summary>
        ''' Reference block, same fifteen-field pattern and widths.
        ''' </summary>
        Public ReferenciaInmobiliaria_X As Integer
        Public ReferenciaInmobiliaria_Y As Integer
        Public ReferenciaInmobiliaria_W As Integer
        Public ReferenciaInmobiliaria_H As Integer
        Public ReferenciaInmobiliaria_Visible As Boolean
        Public ReferenciaInmobiliaria_ForeColor_R As Byte
        Public ReferenciaInmobiliaria_ForeColor_G As Byte
        Public ReferenciaInmobiliaria_ForeColor_B As Byte
        Public ReferenciaInmobiliaria_BackColor_R As Byte
        Public ReferenciaInmobiliaria_BackColor_G As Byte
        Public ReferenciaInmobiliaria_BackColor_B As Byte
        Public ReferenciaInmobiliaria_FontSize As Single
        <VBFixedString(50)> Public ReferenciaInmobiliaria_FontName As String
        Public ReferenciaInmobiliaria_Z As Integer
        <VBFixedString(100)> Public ReferenciaInmobiliaria_Text As String


        ''' <summary>
        ''' Caracteristicas exists only in this structure. _OLD, _NEW and _TRANSITO have no matching
        ''' fields, so copying between those layouts and this one has no source or target for it.
        ''' </summary>
        Public Caracteristicas_X As Integer
        Public Caracteristicas_Y As Integer
        Public Caracteristicas_W As Integer
        Public Caracteristicas_H As Integer
        Public Caracteristicas_Visible As Boolean
        Public Caracteristicas_ForeColor_R As Byte
        Public Caracteristicas_ForeColor_G As Byte
        Public Caracteristicas_ForeColor_B As Byte
        Public Caracteristicas_BackColor_R As Byte
        Public Caracteristicas_BackColor_G As Byte
        Public Caracteristicas_BackColor_B As Byte
        Public Caracteristicas_FontSize As Single
        <VBFixedString(50)> Public Caracteristicas_FontName As String
        Public Caracteristicas_Z As Integer
        <VBFixedString(100)> Public Caracteristicas_Text As String


        ''' <summary>
        ''' Zona and ZonaValue are a pair of independent elements. Each has its own rectangle,
        ''' colours, font and Z, so the two texts can be placed, styled and hidden separately.
        ''' Metros, Habitaciones, CuartosBaño and CuartosAseo follow the same pairing below.
        ''' </summary>
        Public Zona_X As Integer
        Public Zona_Y As Integer
        Public Zona_W As Integer
        Public Zona_H As Integer
        Public Zona_Visible As Boolean
        Public Zona_ForeColor_R As Byte
        Public Zona_ForeColor_G As Byte
        Public Zona_ForeColor_B As Byte
        Public Zona_BackColor_R As Byte
        Public Zona_BackColor_G As Byte
        Public Zona_BackColor_B As Byte
        Public Zona_FontSize As Single
        <VBFixedString(50)> Public Zona_FontName As String
        Public Zona_Z As Integer
        <VBFixedString(100)> Public Zona_Text As String


        ''' <summary>
        ''' Value half of the Zona pair. Its visibility flag is separate, so hiding the label does
        ''' not hide the value.
        ''' </summary>
        Public ZonaValue_X As Integer
        Public ZonaValue_Y As Integer
        Public ZonaValue_W As Integer
        Public ZonaValue_H As Integer
        Public ZonaValue_Visible As Boolean
        Public ZonaValue_ForeColor_R As Byte
        Public ZonaValue_ForeColor_G As Byte
        Public ZonaValue_ForeColor_B As Byte
        Public ZonaValue_BackColor_R As Byte
        Public ZonaValue_BackColor_G As Byte
        Public ZonaValue_BackColor_B As Byte
        Public ZonaValue_FontSize As Single
        <VBFixedString(50)> Public ZonaValue_FontName As String
        Public ZonaValue_Z As Integer
        <VBFixedString(100)> Public ZonaValue_Text As String


        ''' <summary>
        ''' Label and value pair for Metros, laid out the same way as Zona.
        ''' </summary>
        Public Metros_X As Integer
        Public Metros_Y As Integer
        Public Metros_W As Integer
        Public Metros_H As Integer
        Public Metros_Visible As Boolean
        Public Metros_ForeColor_R As Byte
        Public Metros_ForeColor_G As Byte
        Public Metros_ForeColor_B As Byte
        Public Metros_BackColor_R As Byte
        Public Metros_BackColor_G As Byte
        Public Metros_BackColor_B As Byte
        Public Metros_FontSize As Single
        <VBFixedString(50)> Public Metros_FontName As String
        Public Metros_Z As Integer
        <VBFixedString(100)> Public Metros_Text As String

        ''' <summary>
        ''' Value half of the Metros pair. Its text is a string like every other, so any number
        ''' shown here is stored as characters.
        ''' </summary>
        Public MetrosValue_X As Integer
        Public MetrosValue_Y As Integer
        Public MetrosValue_W As Integer
        Public MetrosValue_H As Integer
        Public MetrosValue_Visible As Boolean
        Public MetrosValue_ForeColor_R As Byte
        Public MetrosValue_ForeColor_G As Byte
        Public MetrosValue_ForeColor_B As Byte
        Public MetrosValue_BackColor_R As Byte
        Public MetrosValue_BackColor_G As Byte
        Public MetrosValue_BackColor_B As Byte
        Public MetrosValue_FontSize As Single
        <VBFixedString(50)> Public MetrosValue_FontName As String
        Public MetrosValue_Z As Integer
        <VBFixedString(100)> Public MetrosValue_Text As String


        ''' <summary>
        ''' Label and value pair for Habitaciones.
        ''' </summary>
        Public Habitaciones_X As Integer
        Public Habitaciones_Y As Integer
        Public Habitaciones_W As Integer
        Public Habitaciones_H As Integer
        Public Habitaciones_Visible As Boolean
        Public Habitaciones_ForeColor_R As Byte
        Public Habitaciones_ForeColor_G As Byte
        Public Habitaciones_ForeColor_B As Byte
        Public Habitaciones_BackColor_R As Byte
        Public Habitaciones_BackColor_G As Byte
        Public Habitaciones_BackColor_B As Byte
        Public Habitaciones_FontSize As Single
        <VBFixedString(50)> Public Habitaciones_FontName As String
        Public Habitaciones_Z As Integer
        <VBFixedString(100)> Public Habitaciones_Text As String


        Public HabitacionesValue_X As Integer
        Public HabitacionesValue_Y As Integer
        Public HabitacionesValue_W As Integer
        Public HabitacionesValue_H As Integer
        Public HabitacionesValue_Visible As Boolean
        Public HabitacionesValue_ForeColor_R As Byte
        Public HabitacionesValue_ForeColor_G As Byte
        Public HabitacionesValue_ForeColor_B As Byte
        Public HabitacionesValue_BackColor_R As Byte
        Public HabitacionesValue_BackColor_G As Byte
        Public HabitacionesValue_BackColor_B As Byte
        Public HabitacionesValue_FontSize As Single
        <VBFixedString(50)> Public HabitacionesValue_FontName As String
        Public HabitacionesValue_Z As Integer
        <VBFixedString(100)> Public HabitacionesValue_Text As String


        ''' <summary>
        ''' Label and value pair for CuartosBaño. The ñ in the identifier is part of every field
        ''' name in this block and in the matching blocks of the other structures.
        ''' </summary>
        Public CuartosBaño_X As Integer
        Public CuartosBaño_Y As Integer
        Public CuartosBaño_W As Integer
        Public CuartosBaño_H As Integer
        Public CuartosBaño_Visible As Boolean
        Public CuartosBaño_ForeColor_R As Byte
        Public CuartosBaño_ForeColor_G As Byte
        Public CuartosBaño_ForeColor_B As Byte
        Public CuartosBaño_BackColor_R As Byte
        Public CuartosBaño_BackColor_G As Byte
        Public CuartosBaño_BackColor_B As Byte
        Public CuartosBaño_FontSize As Single
        <VBFixedString(50)> Public CuartosBaño_FontName As String
        Public CuartosBaño_Z As Integer
        <VBFixedString(100)> Public CuartosBaño_Text As String


        Public CuartosBañoValue_X As Integer
        Public CuartosBañoValue_Y As Integer
        Public CuartosBañoValue_W As Integer
        Public CuartosBañoValue_H As Integer
        Public CuartosBañoValue_Visible As Boolean
        Public CuartosBañoValue_ForeColor_R As Byte
        Public CuartosBañoValue_ForeColor_G As Byte
        Public CuartosBañoValue_ForeColor_B As Byte
        Public CuartosBañoValue_BackColor_R As Byte
        Public CuartosBañoValue_BackColor_G As Byte
        Public CuartosBañoValue_BackColor_B As Byte
        Public CuartosBañoValue_FontSize As Single
        <VBFixedString(50)> Public CuartosBañoValue_FontName As String
        Public CuartosBañoValue_Z As Integer
        <VBFixedString(100)> Public CuartosBañoValue_Text As String


        ''' <summary>
        ''' Label and value pair for CuartosAseo, the last pair of this kind in the structure.
        ''' </summary>
        Public CuartosAseo_X As Integer
        Public CuartosAseo_Y As Integer
        Public CuartosAseo_W As Integer
        Public CuartosAseo_H As Integer
        Public CuartosAseo_Visible As Boolean
        Public CuartosAseo_ForeColor_R As Byte
        Public CuartosAseo_ForeColor_G As Byte
        Public CuartosAseo_ForeColor_B As Byte
        Public CuartosAseo_BackColor_R As Byte
        Public CuartosAseo_BackColor_G As Byte
        Public CuartosAseo_BackColor_B As Byte
        Public CuartosAseo_FontSize As Single
        <VBFixedString(50)> Public CuartosAseo_FontName As String
        Public CuartosAseo_Z As Integer
        <VBFixedString(100)> Public CuartosAseo_Text As String


        Public CuartosAseoValue_X As Integer
        Public CuartosAseoValue_Y As Integer
        Public CuartosAseoValue_W As Integer
        Public CuartosAseoValue_H As Integer
        Public CuartosAseoValue_Visible As Boolean
        Public CuartosAseoValue_ForeColor_R As Byte
        Public CuartosAseoValue_ForeColor_G As Byte
        Public CuartosAseoValue_ForeColor_B As Byte
        Public CuartosAseoValue_BackColor_R As Byte
        Public CuartosAseoValue_BackColor_G As Byte
        Public CuartosAseoValue_BackColor_B As Byte
        Public CuartosAseoValue_FontSize As Single
        <VBFixedString(50)> Public CuartosAseoValue_FontName As String
        Public CuartosAseoValue_Z As Integer
        <VBFixedString(100)> Public CuartosAseoValue_Text As String


        ''' <summary>
        ''' Geometry and visibility only. Unlike Logo and the photo slots this element has no path
        ''' field, so the structure records where it goes but not what it shows.
        ''' </summary>
        Public PictureScalaEnergetica_X As Integer
        Public PictureScalaEnergetica_Y As Integer
        Public PictureScalaEnergetica_W As Integer
        Public PictureScalaEnergetica_H As Integer
        Public PictureScalaEnergetica_Visible As Boolean


        ''' <summary>
        ''' Calificacion keeps the full element pattern, but its Text is only 5 characters wide
        ''' here, against 100 in the _NEW and _OLD layouts.
        ''' </summary>
        Public Calificacion_X As Integer
        Public Calificacion_Y As Integer
        Public Calificacion_W As Integer
        Public Calificacion_H As Integer
        Public Calificacion_Visible As Boolean
        Public Calificacion_ForeColor_R As Byte
        Public Calificacion_ForeColor_G As Byte
        Public Calificacion_ForeColor_B As Byte
        Public Calificacion_BackColor_R As Byte
        Public Calificacion_BackColor_G As Byte
        Public Calificacion_BackColor_B As Byte
        Public Calificacion_FontSize As Single
        <VBFixedString(50)> Public Calificacion_FontName As String
        Public Calificacion_Z As Integer
        <VBFixedString(5)> Public Calificacion_Text As String


        ''' <summary>
        ''' Emisiones and Consumo narrow their Text to 10 characters. In _NEW and _OLD the same
        ''' fields are 100 wide.
        ''' </summary>
        Public Emisiones_X As Integer
        Public Emisiones_Y As Integer
        Public Emisiones_W As Integer
        Public Emisiones_H As Integer
        Public Emisiones_Visible As Boolean
        Public Emisiones_ForeColor_R As Byte
        Public Emisiones_ForeColor_G As Byte
        Public Emisiones_ForeColor_B As Byte
        Public Emisiones_BackColor_R As Byte
        Public Emisiones_BackColor_G As Byte
        Public Emisiones_BackColor_B As Byte
        Public Emisiones_FontSize As Single
        <VBFixedString(50)> Public Emisiones_FontName As String
        Public Emisiones_Z As Integer
        <VBFixedString(10)> Public Emisiones_Text As String

        Public Consumo_X As Integer
        Public Consumo_Y As Integer
        Public Consumo_W As Integer
        Public Consumo_H As Integer
        Public Consumo_Visible As Boolean
        Public Consumo_ForeColor_R As Byte
        Public Consumo_ForeColor_G As Byte
        Public Consumo_ForeColor_B As Byte
        Public Consumo_BackColor_R As Byte
        Public Consumo_BackColor_G As Byte
        Public Consumo_BackColor_B As Byte
        Public Consumo_FontSize As Single
        <VBFixedString(50)> Public Consumo_FontName As String
        Public Consumo_Z As Integer
        <VBFixedString(10)> Public Consumo_Text As String

        ''' <summary>
        ''' First of six photo slots, Foto01 to Foto06. Each has a rectangle, a visibility flag and
        ''' a 100-character image path, with no colour, font or Z fields.
        ''' </summary>
        Public Foto01_X As Integer
        Public Foto01_Y As Integer
        Public Foto01_W As Integer
        Public Foto01_H As Integer
        Public Foto01_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto01_RutaFicheroInmueble As String

        ''' <summary>
        ''' Second photo slot, same three kinds of field as Foto01.
        ''' </summary>
        Public Foto02_X As Integer
        Public Foto02_Y As Integer
        Public Foto02_W As Integer
        Public Foto02_H As Integer
        Public Foto02_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto02_RutaFicheroInmueble As String

        Public Foto03_X As Integer
        Public Foto03_Y As Integer
        Public Foto03_W As Integer
        Public Foto03_H As Integer
        Public Foto03_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto03_RutaFicheroInmueble As String

        Public Foto04_X As Integer
        Public Foto04_Y As Integer
        Public Foto04_W As Integer
        Public Foto04_H As Integer
        Public Foto04_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto04_RutaFicheroInmueble As String

        Public Foto05_X As Integer
        Public Foto05_Y As Integer
        Public Foto05_W As Integer
        Public Foto05_H As Integer
        Public Foto05_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto05_RutaFicheroInmueble As String

        Public Foto06_X As Integer
        Public Foto06_Y As Integer
        Public Foto06_W As Integer
        Public Foto06_H As Integer
        Public Foto06_Visible As Boolean
        ' ( cadena ) : corresponde a la ruta y el fichero de imagen que se ha de mostrar
        <VBFixedString(100)> Public Foto06_RutaFicheroInmueble As String

        ''' <summary>
        ''' Last field of the record, a 200-character string. In _NEW and _OLD the field right after
        ''' Foto06 is a 200-character string named Vacio. The fixed strings here add up to 3,635
        ''' characters per record: Logo 100, font names 20 × 50, texts 17 × 100 + 5 + 10 + 10, box
        ''' colour 10, photos 6 × 100, and 200 here.
        ''' </summary>
        <VBFixedString(200)> Public Cadena_Orden_Z As String

    End Structure

    ''' <summary>
    ''' Companion record holding the brochure title and explanation elements in the same
    ''' byte-colour, font and Z pattern as _INMUEBLE. The matching fields in _NEW and _TRANSITO use
    ''' Color values and have no font or Z fields.
    ''' </summary>
    Public Structure Estructura_PaginaPublicitaria_INMUEBLE_Ampliacion

        'PAGINA 04

        Public Publicidad_Titulo_Folleto_X As Integer
        Public Publicidad_Titulo_Folleto_Y As Integer
        Public Publicidad_Titulo_Folleto_W As Integer
        Public Publicidad_Titulo_Folleto_H As Integer
        Public Publicidad_Titulo_Folleto_Visible As Boolean
        Public Publicidad_Titulo_Folleto_ForeColor_R As Byte
        Public Publicidad_Titulo_Folleto_ForeColor_G As Byte
        Public Publicidad_Titulo_Folleto_ForeColor_B As Byte
        Public Publicidad_Titulo_Folleto_BackColor_R As Byte
        Public Publicidad_Titulo_Folleto_BackColor_G As Byte
        Public Publicidad_Titulo_Folleto_BackColor_B As Byte
        Public Publicidad_Titulo_Folleto_FontSize As Single
        <VBFixedString(50)> Public Publicidad_Titulo_Folleto_FontName As String
        Public Publicidad_Titulo_Folleto_Z As Integer
        <VBFixedString(100)> Public Publicidad_Titulo_Folleto_Text As String

        ''' <summary>
        ''' The explanation element reuses the text-element pattern, but its Text is 500 characters
        ''' wide against 100 for the title. That is the widest fixed string in this module.
        ''' </summary>
        Public Publicidad_Esplicacion_Folleto_X As Integer
        Public Publicidad_Esplicacion_Folleto_Y As Integer
        Public Publicidad_Esplicacion_Folleto_W As Integer
        Public Publicidad_Esplicacion_Folleto_H As Integer
        Public Publicidad_Esplicacion_Folleto_Visible As Boolean
        Public Publicidad_Esplicacion_Folleto_ForeColor_R As Byte
        Public Publicidad_Esplicacion_Folleto_ForeColor_G As Byte
        Public Publicidad_Esplicacion_Folleto_ForeColor_B As Byte
        Public Publicidad_Esplicacion_Folleto_BackColor_R As Byte
        Public Publicidad_Esplicacion_Folleto_BackColor_G As Byte
        Public Publicidad_Esplicacion_Folleto_BackColor_B As Byte
        Public Publicidad_Esplicacion_Folleto_FontSize As Single
        <VBFixedString(50)> Public Publicidad_Esplicacion_Folleto_FontName As String
        Public Publicidad_Esplicacion_Folleto_Z As Integer
        <VBFixedString(500)> Public Publicidad_Esplicacion_Folleto_Text As String


    End Structure



    ''' <summary>
    ''' Colours here are System.Drawing.Color values and there are no FontSize, FontName or Z
    ''' fields. The fields run the same as _OLD through Vacio, with 19 text elements and no
    ''' Caracteristicas, then add the title and explanation blocks.
    ''' </summary>
    Public Structure Estructura_PaginaPublicitaria_NEW

        'PAGINA 01
        Public Logo_X As Integer
        Public Logo_Y As Integer
        Public Logo_W As Integer
        Public Logo_H As Integer
        Public Logo_Visible As Boolean
        <VBFixedString(100)> Public Logo_RutayFichero As String

        Public NombreInmobiliaria_X As Integer
        Public NombreInmobiliaria_Y As Integer
        Public NombreInmobiliaria_W As Integer
        Public NombreInmobiliaria_H As Integer
        Public NombreInmobiliaria_Visible As Boolean
        ''' <summary>
        ''' Color is a structure, so an unset field equals Color.Empty, whose A, R, G and B are all
        ''' 0. Drawing with it unchanged is fully transparent, not black as with the zero bytes in
        ''' _INMUEBLE.
        ''' </summary>
        Public NombreInmobiliaria_ForeColor As Color
        Public NombreInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public NombreInmobiliaria_Text As String

        Public DireccionInmobiliaria_X As Integer
        Public DireccionInmobiliaria_Y As Integer
        Public DireccionInmobiliaria_W As Integer
        Public DireccionInmobiliaria_H As Integer
        Public DireccionInmobiliaria_Visible As Boolean
        Public DireccionInmobiliaria_ForeColor As Color
        Public DireccionInmobiliaria_BackColor As Color

        <VBFixedString(100)> Public DireccionInmobiliaria_Text As String
        Public TelefonoInmobiliaria_X As Integer
        Public TelefonoInmobiliaria_Y As Integer
        Public TelefonoInmobiliaria_W As Integer
        Public TelefonoInmobiliaria_H As Integer
        Public TelefonoInmobiliaria_Visible As Boolean
        Public TelefonoInmobiliaria_ForeColor As Color
        Public TelefonoInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public TelefonoInmobiliaria_Text As String

        Public CodigoPostalInmobiliaria_X As Integer
        Public CodigoPostalInmobiliaria_Y As Integer
        Public CodigoPostalInmobiliaria_W As Integer
        Public CodigoPostalInmobiliaria_H As Integer
        Public CodigoPostalInmobiliaria_Visible As Boolean
        Public CodigoPostalInmobiliaria_ForeColor As Color
        Public CodigoPostalInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public CodigoPostalInmobiliaria_Text As String

        ''' <summary>
        ''' As in _INMUEBLE, the box colour stays a 10-character string even though every other
        ''' colour in this structure is a Color.
        ''' </summary>
        Public CuadroVentaAlquiler_X As Integer
        Public CuadroVentaAlquiler_Y As Integer
        Public CuadroVentaAlquiler_W As Integer
        Public CuadroVentaAlquiler_H As Integer
        Public CuadroVentaAlquiler_Visible As Boolean
        <VBFixedString(10)> Public CuadroVentaAlquiler_Color As String

        Public TipoeImporte_X As Integer
        Public TipoeImporte_Y As Integer
        Public TipoeImporte_W As Integer
        Public TipoeImporte_H As Integer
        Public TipoeImporte_Visible As Boolean
        Public TipoeImporte_ForeColor As Color
        Public TipoeImporte_BackColor As Color
        <VBFixedString(100)> Public TipoeImporte_Text As String

        Public ReferenciaInmobiliaria_X As Integer
        Public ReferenciaInmobiliaria_Y As Integer
        Public ReferenciaInmobiliaria_W As Integer
        Public ReferenciaInmobiliaria_H As Integer
        Public ReferenciaInmobiliaria_Visible As Boolean
        Public ReferenciaInmobiliaria_ForeColor As Color
        Public ReferenciaInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public ReferenciaInmobiliaria_Text As String


        ''' <summary>
        ''' Label and value elements are paired as in _INMUEBLE, but each has only a rectangle,
        ''' visibility, two Colors and a 100-character text.
        ''' </summary>
        Public Zona_X As Integer
        Public Zona_Y As Integer
        Public Zona_W As Integer
        Public Zona_H As Integer
        Public Zona_Visible As Boolean
        Public Zona_ForeColor As Color
        Public Zona_BackColor As Color
        <VBFixedString(100)> Public Zona_Text As String

        Public ZonaValue_X As Integer
        Public ZonaValue_Y As Integer
        Public ZonaValue_W As Integer
        Public ZonaValue_H As Integer
        Public ZonaValue_Visible As Boolean
        Public ZonaValue_ForeColor As Color
        Public ZonaValue_BackColor As Color
        <VBFixedString(100)> Public ZonaValue_Text As String


        Public Metros_X As Integer
        Public Metros_Y As Integer
        Public Metros_W As Integer
        Public Metros_H As Integer
        Public Metros_Visible As Boolean
        Public Metros_ForeColor As Color
        Public Metros_BackColor As Color
        <VBFixedString(100)> Public Metros_Text As String

        Public MetrosValue_X As Integer
        Public MetrosValue_Y As Integer
        Public MetrosValue_W As Integer
        Public MetrosValue_H As Integer
        Public MetrosValue_Visible As Boolean
        Public MetrosValue_ForeColor As Color
        Public MetrosValue_BackColor As Color
        <VBFixedString(100)> Public MetrosValue_Text As String

        Public Habitaciones_X As Integer
        Public Habitaciones_Y As Integer
        Public Habitaciones_W As Integer
        Public Habitaciones_H As Integer
        Public Habitaciones_Visible As Boolean
        Public Habitaciones_ForeColor As Color
        Public Habitaciones_BackColor As Color
        <VBFixedString(100)> Public Habitaciones_Text As String

        Public HabitacionesValue_X As Integer
        Public HabitacionesValue_Y As Integer
        Public HabitacionesValue_W As Integer
        Public HabitacionesValue_H As Integer
        Public HabitacionesValue_Visible As Boolean
        Public HabitacionesValue_ForeColor As Color
        Public HabitacionesValue_BackColor As Color
        <VBFixedString(100)> Public HabitacionesValue_Text As String

        ''' <summary>
        ''' CuartosBaño label and value follow the same reduced shape as every other text element of
        ''' this structure.
        ''' </summary>
        Public CuartosBaño_X As Integer
        Public CuartosBaño_Y As Integer
        Public CuartosBaño_W As Integer
        Public CuartosBaño_H As Integer
        Public CuartosBaño_Visible As Boolean
        Public CuartosBaño_ForeColor As Color
        Public CuartosBaño_BackColor As Color
        <VBFixedString(100)> Public CuartosBaño_Text As String

        Public CuartosBañoValue_X As Integer
        Public CuartosBañoValue_Y As Integer
        Public CuartosBañoValue_W As Integer
        Public CuartosBañoValue_H As Integer
        Public CuartosBañoValue_Visible As Boolean
        Public CuartosBañoValue_ForeColor As Color
        Public CuartosBañoValue_BackColor As Color
        <VBFixedString(100)> Public CuartosBañoValue_Text As String

        Public CuartosAseo_X As Integer
        Public CuartosAseo_Y As Integer
        Public CuartosAseo_W As Integer
        Public CuartosAseo_H As Integer
        Public CuartosAseo_Visible As Boolean
        Public CuartosAseo_ForeColor As Color
        Public CuartosAseo_BackColor As Color
        <VBFixedString(100)> Public CuartosAseo_Text As String

        Public CuartosAseoValue_X As Integer
        Public CuartosAseoValue_Y As Integer
        Public CuartosAseoValue_W As Integer
        Public CuartosAseoValue_H As Integer
        Public CuartosAseoValue_Visible As Boolean
        Public CuartosAseoValue_ForeColor As Color
        Public CuartosAseoValue_BackColor As Color
        <VBFixedString(100)> Public CuartosAseoValue_Text As String


        ''' <summary>
        ''' Geometry and visibility only, as in _INMUEBLE. No image path is stored for it.
        ''' </summary>
        Public PictureScalaEnergetica_X As Integer
        Public PictureScalaEnergetica_Y As Integer
        Public PictureScalaEnergetica_W As Integer
        Public PictureScalaEnergetica_H As Integer
        Public PictureScalaEnergetica_Visible As Boolean

        ''' <summary>
        ''' Calificacion, Emisiones and Consumo all get 100-character text here, wider than the 5
        ''' and 10 used for them in _INMUEBLE. A text that fits this layout may therefore not fit
        ''' that one.
        ''' </summary>
        Public Calificacion_X As Integer
        Public Calificacion_Y As Integer
        Public Calificacion_W As Integer
        Public Calificacion_H As Integer
        Public Calificacion_Visible As Boolean
        Public Calificacion_ForeColor As Color
        Public Calificacion_BackColor As Color
        <VBFixedString(100)> Public Calificacion_Text As String

        Public Emisiones_X As Integer
        Public Emisiones_Y As Integer
        Public Emisiones_W As Integer
        Public Emisiones_H As Integer
        Public Emisiones_Visible As Boolean
        Public Emisiones_ForeColor As Color
        Public Emisiones_BackColor As Color
        <VBFixedString(100)> Public Emisiones_Text As String

        Public Consumo_X As Integer
        Public Consumo_Y As Integer
        Public Consumo_W As Integer
        Public Consumo_H As Integer
        Public Consumo_Visible As Boolean
        Public Consumo_ForeColor As Color
        Public Consumo_BackColor As Color
        <VBFixedString(100)> Public Consumo_Text As String

        ''' <summary>
        ''' The six photo slots keep the same rectangle, visibility and 100-character path shape as
        ''' in _INMUEBLE.
        ''' </summary>
        Public Foto01_X As Integer
        Public Foto01_Y As Integer
        Public Foto01_W As Integer
        Public Foto01_H As Integer
        Public Foto01_Visible As Boolean
        <VBFixedString(100)> Public Foto01_RutaFicheroInmueble As String

        Public Foto02_X As Integer
        Public Foto02_Y As Integer
        Public Foto02_W As Integer
        Public Foto02_H As Integer
        Public Foto02_Visible As Boolean
        <VBFixedString(100)> Public Foto02_RutaFicheroInmueble As String

        Public Foto03_X As Integer
        Public Foto03_Y As Integer
        Public Foto03_W As Integer
        Public Foto03_H As Integer
        Public Foto03_Visible As Boolean
        <VBFixedString(100)> Public Foto03_RutaFicheroInmueble As String

        Public Foto04_X As Integer
        Public Foto04_Y As Integer
        Public Foto04_W As Integer
        Public Foto04_H As Integer
        Public Foto04_Visible As Boolean
        <VBFixedString(100)> Public Foto04_RutaFicheroInmueble As String

        Public Foto05_X As Integer
        Public Foto05_Y As Integer
        Public Foto05_W As Integer
        Public Foto05_H As Integer
        Public Foto05_Visible As Boolean
        <VBFixedString(100)> Public Foto05_RutaFicheroInmueble As String

        Public Foto06_X As Integer
        Public Foto06_Y As Integer
        Public Foto06_W As Integer
        Public Foto06_H As Integer
        Public Foto06_Visible As Boolean
        <VBFixedString(100)> Public Foto06_RutaFicheroInmueble As String

        ''' <summary>
        ''' With this 200-character field, everything declared so far repeats _OLD field for field,
        ''' in the same order and widths.
        ''' </summary>
        <VBFixedString(200)> Public Vacio As String


        'PAGINA 03
        Public Publicidad_Titulo_Folleto_X As Integer
        Public Publicidad_Titulo_Folleto_Y As Integer
        Public Publicidad_Titulo_Folleto_W As Integer
        Public Publicidad_Titulo_Folleto_H As Integer
        Public Publicidad_Titulo_Folleto_Visible As Boolean
        Public Publicidad_Titulo_Folleto_ForeColor As Color
        Public Publicidad_Titulo_Folleto_BackColor As Color
        <VBFixedString(100)> Public Publicidad_Titulo_Folleto_Text As String

        Public Publicidad_Esplicacion_Folleto_X As Integer
        Public Publicidad_Esplicacion_Folleto_Y As Integer
        Public Publicidad_Esplicacion_Folleto_W As Integer
        Public Publicidad_Esplicacion_Folleto_H As Integer
        Public Publicidad_Esplicacion_Folleto_Visible As Boolean
        Public Publicidad_Esplicacion_Folleto_ForeColor As Color
        Public Publicidad_Esplicacion_Folleto_BackColor As Color
        ''' <summary>
        ''' The 500-character explanation text matches _INMUEBLE_Ampliacion and _TRANSITO.
        ''' </summary>
        <VBFixedString(500)> Public Publicidad_Esplicacion_Folleto_Text As String

    End Structure

    ''' <summary>
    ''' Same fields as the first part of _NEW, from Logo through Vacio, without the brochure blocks.
    ''' _TRANSITO embeds one of these as OLD01.
    ''' </summary>
    Public Structure Estructura_PaginaPublicitaria_OLD

        'PAGINA 01
        Public Logo_X As Integer
        Public Logo_Y As Integer
        Public Logo_W As Integer
        Public Logo_H As Integer
        Public Logo_Visible As Boolean
        <VBFixedString(100)> Public Logo_RutayFichero As String

        ''' <summary>
        ''' Text elements here have a rectangle, visibility, Color fore and back and a 100-character
        ''' text, and nothing else.
        ''' </summary>
        Public NombreInmobiliaria_X As Integer
        Public NombreInmobiliaria_Y As Integer
        Public NombreInmobiliaria_W As Integer
        Public NombreInmobiliaria_H As Integer
        Public NombreInmobiliaria_Visible As Boolean
        Public NombreInmobiliaria_ForeColor As Color
        Public NombreInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public NombreInmobiliaria_Text As String

        Public DireccionInmobiliaria_X As Integer
        Public DireccionInmobiliaria_Y As Integer
        Public DireccionInmobiliaria_W As Integer
        Public DireccionInmobiliaria_H As Integer
        Public DireccionInmobiliaria_Visible As Boolean
        Public DireccionInmobiliaria_ForeColor As Color
        Public DireccionInmobiliaria_BackColor As Color

        <VBFixedString(100)> Public DireccionInmobiliaria_Text As String
        Public TelefonoInmobiliaria_X As Integer
        Public TelefonoInmobiliaria_Y As Integer
        Public TelefonoInmobiliaria_W As Integer
        Public TelefonoInmobiliaria_H As Integer
        Public TelefonoInmobiliaria_Visible As Boolean
        Public TelefonoInmobiliaria_ForeColor As Color
        Public TelefonoInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public TelefonoInmobiliaria_Text As String

        Public CodigoPostalInmobiliaria_X As Integer
        Public CodigoPostalInmobiliaria_Y As Integer
        Public CodigoPostalInmobiliaria_W As Integer
        Public CodigoPostalInmobiliaria_H As Integer
        Public CodigoPostalInmobiliaria_Visible As Boolean
        Public CodigoPostalInmobiliaria_ForeColor As Color
        Public CodigoPostalInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public CodigoPostalInmobiliaria_Text As String

        ''' <summary>
        ''' Box element with the 10-character colour string, as in the other layouts.
        ''' </summary>
        Public CuadroVentaAlquiler_X As Integer
        Public CuadroVentaAlquiler_Y As Integer
        Public CuadroVentaAlquiler_W As Integer
        Public CuadroVentaAlquiler_H As Integer
        Public CuadroVentaAlquiler_Visible As Boolean
        <VBFixedString(10)> Public CuadroVentaAlquiler_Color As String

        Public TipoeImporte_X As Integer
        Public TipoeImporte_Y As Integer
        Public TipoeImporte_W As Integer
        Public TipoeImporte_H As Integer
        Public TipoeImporte_Visible As Boolean
        Public TipoeImporte_ForeColor As Color
        Public TipoeImporte_BackColor As Color
        <VBFixedString(100)> Public TipoeImporte_Text As String

        Public ReferenciaInmobiliaria_X As Integer
        Public ReferenciaInmobiliaria_Y As Integer
        Public ReferenciaInmobiliaria_W As Integer
        Public ReferenciaInmobiliaria_H As Integer
        Public ReferenciaInmobiliaria_Visible As Boolean
        Public ReferenciaInmobiliaria_ForeColor As Color
        Public ReferenciaInmobiliaria_BackColor As Color
        <VBFixedString(100)> Public ReferenciaInmobiliaria_Text As String


        ''' <summary>
        ''' Zona pair, same reduced shape as in _NEW.
        ''' </summary>
        Public Zona_X As Integer
        Public Zona_Y As Integer
        Public Zona_W As Integer
        Public Zona_H As Integer
        Public Zona_Visible As Boolean
        Public Zona_ForeColor As Color
        Public Zona_BackColor As Color
        <VBFixedString(100)> Public Zona_Text As String

        Public ZonaValue_X As Integer
        Public ZonaValue_Y As Integer
        Public ZonaValue_W As Integer
        Public ZonaValue_H As Integer
        Public ZonaValue_Visible As Boolean
        Public ZonaValue_ForeColor As Color
        Public ZonaValue_BackColor As Color
        <VBFixedString(100)> Public ZonaValue_Text As String


        Public Metros_X As Integer
        Public Metros_Y As Integer
        Public Metros_W As Integer
        Public Metros_H As Integer
        Public Metros_Visible As Boolean
        Public Metros_ForeColor As Color
        Public Metros_BackColor As Color
        <VBFixedString(100)> Public Metros_Text As String

        Public MetrosValue_X As Integer
        Public MetrosValue_Y As Integer
        Public MetrosValue_W As Integer
        Public MetrosValue_H As Integer
        Public MetrosValue_Visible As Boolean
        Public MetrosValue_ForeColor As Color
        Public MetrosValue_BackColor As Color
        <VBFixedString(100)> Public MetrosValue_Text As String

        Public Habitaciones_X As Integer
        Public Habitaciones_Y As Integer
        Public Habitaciones_W As Integer
        Public Habitaciones_H As Integer
        Public Habitaciones_Visible As Boolean
        Public Habitaciones_ForeColor As Color
        Public Habitaciones_BackColor As Color
        <VBFixedString(100)> Public Habitaciones_Text As String

        Public HabitacionesValue_X As Integer
        Public HabitacionesValue_Y As Integer
        Public HabitacionesValue_W As Integer
        Public HabitacionesValue_H As Integer
        Public HabitacionesValue_Visible As Boolean
        Public HabitacionesValue_ForeColor As Color
        Public HabitacionesValue_BackColor As Color
        <VBFixedString(100)> Public HabitacionesValue_Text As String

        Public CuartosBaño_X As Integer
        Public CuartosBaño_Y As Integer
        Public CuartosBaño_W As Integer
        Public CuartosBaño_H As Integer
        Public CuartosBaño_Visible As Boolean
        Public CuartosBaño_ForeColor As Color
        Public CuartosBaño_BackColor As Color
        <VBFixedString(100)> Public CuartosBaño_Text As String

        Public CuartosBañoValue_X As Integer
        Public CuartosBañoValue_Y As Integer
        Public CuartosBañoValue_W As Integer
        Public CuartosBañoValue_H As Integer
        Public CuartosBañoValue_Visible As Boolean
        Public CuartosBañoValue_ForeColor As Color
        Public CuartosBañoValue_BackColor As Color
        <VBFixedString(100)> Public CuartosBañoValue_Text As String

        Public CuartosAseo_X As Integer
        Public CuartosAseo_Y As Integer
        Public CuartosAseo_W As Integer
        Public CuartosAseo_H As Integer
        Public CuartosAseo_Visible As Boolean
        Public CuartosAseo_ForeColor As Color
        Public CuartosAseo_BackColor As Color
        <VBFixedString(100)> Public CuartosAseo_Text As String

        Public CuartosAseoValue_X As Integer
        Public CuartosAseoValue_Y As Integer
        Public CuartosAseoValue_W As Integer
        Public CuartosAseoValue_H As Integer
        Public CuartosAseoValue_Visible As Boolean
        Public CuartosAseoValue_ForeColor As Color
        Public CuartosAseoValue_BackColor As Color
        <VBFixedString(100)> Public CuartosAseoValue_Text As String


        ''' <summary>
        ''' Geometry and visibility only, with no image path.
        ''' </summary>
        Public PictureScalaEnergetica_X As Integer
        Public PictureScalaEnergetica_Y As Integer
        Public PictureScalaEnergetica_W As Integer
        Public PictureScalaEnergetica_H As Integer
        Public PictureScalaEnergetica_Visible As Boolean

        Public Calificacion_X As Integer
        Public Calificacion_Y As Integer
        Public Calificacion_W As Integer
        Public Calificacion_H As Integer
        Public Calificacion_Visible As Boolean
        Public Calificacion_ForeColor As Color
        Public Calificacion_BackColor As Color
        <VBFixedString(100)> Public Calificacion_Text As String

        Public Emisiones_X As Integer
        Public Emisiones_Y As Integer
        Public Emisiones_W As Integer
        Public Emisiones_H As Integer
        Public Emisiones_Visible As Boolean
        Public Emisiones_ForeColor As Color
        Public Emisiones_BackColor As Color
        <VBFixedString(100)> Public Emisiones_Text As String

        Public Consumo_X As Integer
        Public Consumo_Y As Integer
        Public Consumo_W As Integer
        Public Consumo_H As Integer
        Public Consumo_Visible As Boolean
        Public Consumo_ForeColor As Color
        Public Consumo_BackColor As Color
        <VBFixedString(100)> Public Consumo_Text As String

        ''' <summary>
        ''' Photo slots, same shape as in _NEW and _INMUEBLE.
        ''' </summary>
        Public Foto01_X As Integer
        Public Foto01_Y As Integer
        Public Foto01_W As Integer
        Public Foto01_H As Integer
        Public Foto01_Visible As Boolean
        <VBFixedString(100)> Public Foto01_RutaFicheroInmueble As String

        Public Foto02_X As Integer
        Public Foto02_Y As Integer
        Public Foto02_W As Integer
        Public Foto02_H As Integer
        Public Foto02_Visible As Boolean
        <VBFixedString(100)> Public Foto02_RutaFicheroInmueble As String

        Public Foto03_X As Integer
        Public Foto03_Y As Integer
        Public Foto03_W As Integer
        Public Foto03_H As Integer
        Public Foto03_Visible As Boolean
        <VBFixedString(100)> Public Foto03_RutaFicheroInmueble As String

        Public Foto04_X As Integer
        Public Foto04_Y As Integer
        Public Foto04_W As Integer
        Public Foto04_H As Integer
        Public Foto04_Visible As Boolean
        <VBFixedString(100)> Public Foto04_RutaFicheroInmueble As String

        Public Foto05_X As Integer
        Public Foto05_Y As Integer
        Public Foto05_W As Integer
        Public Foto05_H As Integer
        Public Foto05_Visible As Boolean
        <VBFixedString(100)> Public Foto05_RutaFicheroInmueble As String

        Public Foto06_X As Integer
        Public Foto06_Y As Integer
        Public Foto06_W As Integer
        Public Foto06_H As Integer
        Public Foto06_Visible As Boolean
        <VBFixedString(100)> Public Foto06_RutaFicheroInmueble As String

        ''' <summary>
        ''' Last field of this structure. In _NEW the brochure blocks follow this same field.
        ''' </summary>
        <VBFixedString(200)> Public Vacio As String

    End Structure

    ''' <summary>
    ''' Holds a whole _OLD record in OLD01 and adds the brochure title and explanation blocks after
    ''' it, so its data matches a _NEW field for field. VB has no conversion between the two types,
    ''' so moving data between them means copying each field.
    ''' </summary>
    Public Structure Estructura_PaginaPublicitaria_TRANSITO
        ''' <summary>
        ''' OLD01 is a structure field, so taking it into a local variable gives a copy. To change
        ''' it in place, assign through the full path on a variable, such as t.OLD01.Logo_X = 10.
        ''' </summary>
        Public OLD01 As Estructura_PaginaPublicitaria_OLD

        'PAGINA 04
        Public Publicidad_Titulo_Folleto_X As Integer
        ''' <summary>
        ''' Title block with Color-typed colours and no font or Z fields, like the matching block in
        ''' _NEW.
        ''' </summary>
        Public Publicidad_Titulo_Folleto_Y As Integer
        Public Publicidad_Titulo_Folleto_W As Integer
        Public Publicidad_Titulo_Folleto_H As Integer
        Public Publicidad_Titulo_Folleto_Visible As Boolean
        Public Publicidad_Titulo_Folleto_ForeColor As Color
        Public Publicidad_Titulo_Folleto_BackColor As Color
        <VBFixedString(100)> Public Publicidad_Titulo_Folleto_Text As String

        ''' <summary>
        ''' The explanation text is again 500 characters wide, matching _NEW and
        ''' _INMUEBLE_Ampliacion.
        ''' </summary>
        Public Publicidad_Esplicacion_Folleto_X As Integer
        Public Publicidad_Esplicacion_Folleto_Y As Integer
        Public Publicidad_Esplicacion_Folleto_W As Integer
        Public Publicidad_Esplicacion_Folleto_H As Integer
        Public Publicidad_Esplicacion_Folleto_Visible As Boolean
        Public Publicidad_Esplicacion_Folleto_ForeColor As Color
        Public Publicidad_Esplicacion_Folleto_BackColor As Color
        <VBFixedString(500)> Public Publicidad_Esplicacion_Folleto_Text As String

    End Structure

#End Region


#End Region


End Module
