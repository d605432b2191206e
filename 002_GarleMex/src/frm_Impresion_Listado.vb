''' <summary>
''' Declares the fields of a listing print form: a press state with panel coordinates, a flag and
''' position for each of five margins, page and list-range values, and public selection and filter
''' settings.
''' </summary>
Public Class frm_Impresion_Listado
    Private Pulsado As Integer
    Private X_PANEL As Single
    Private Y_PANEL As Single

    ''' <summary>
    ''' Margins L, R, U, D and C each pair a Boolean flag with a Single position.
    ''' </summary>
    Private Pulsado_Margen_L As Boolean
    Private X_Margen_L As Single
    Private Pulsado_Margen_R As Boolean
    Private X_Margen_R As Single
    Private Pulsado_Margen_U As Boolean
    Private X_Margen_U As Single
    Private Pulsado_Margen_D As Boolean
    Private X_Margen_D As Single
    Private Pulsado_Margen_C As Boolean
    Private X_Margen_C As Single

    Private Entre_Margen As Integer
    Private Formato As Integer

    Private MAX_PAGINAS As Long

    Private Comienzo_Lista_Y As Integer
    Private Final_Lista_Y As Integer

    ''' <summary>
    ''' Public, unlike the other fields, so code outside this class can read or set them.
    ''' </summary>
    Public Total_Seleccionados As Long
    Public Incluir_Filtros As Boolean

    Private Orientacion_Impresora As Integer

End Class
