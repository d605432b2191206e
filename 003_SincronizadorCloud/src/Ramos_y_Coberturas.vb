''' <summary>
''' Fixed-width record layouts that each pair an OLD field with a wider NEW field. A COBERTURAS
''' record takes 63 characters and a RAMOS record takes 25.
''' </summary>
Module Ramos_y_Coberturas

    Public Structure COBERTURAS_Estructura
        <VBFixedString(11)> Public COBER_OLD As String
        <VBFixedString(50)> Public COBER_NEW As String
        <VBFixedString(2)> Public COBER_NUM As String
    End Structure

    Public Structure RAMOS_Estructura
        <VBFixedString(6)> Public RAMO_OLD As String
        <VBFixedString(15)> Public RAMO_NEW As String
        <VBFixedString(2)> Public PORC_1 As String
        <VBFixedString(2)> Public PORC_2 As String
    End Structure


End Module
