Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas01_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas02_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas03_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas04_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas04_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas05_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas05_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas06_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas06_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas07_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas07_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas08_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas08_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Polizas_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Polizas_Completa_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas01_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas02_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas03_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas04_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas04_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas05_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas05_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas06_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas06_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas07_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas07_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas08_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas08_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Propuestas_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Propuestas_Completa_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Recibos01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Recibos01_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Recibos02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Recibos02_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Recibos03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Recibos03_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Recibos04_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Recibos04_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Recibos_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Recibos_Completa_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Salud_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Salud_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Siniestros01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Siniestros01_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Siniestros02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Siniestros02_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Siniestros03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Siniestros03_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Siniestros04_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Siniestros04_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Siniestros_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Siniestros_Completa_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_SubAgentes01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_SubAgentes01_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_SubAgentes02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_SubAgentes02_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_SubAgentes03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_SubAgentes03_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_SubAgentes_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_SubAgentes_Completa_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas01_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas01_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas02_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas02_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas03_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas03_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas04_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas04_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas04_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas04_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas05_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas05_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas05_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas05_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas06_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas06_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas06_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas06_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas07_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas07_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas07_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas07_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas08_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas08_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas08_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas08_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas_Completa_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Polizas_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Polizas_Completa_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas01_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas01_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas02_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas02_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas03_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas03_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas04_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas04_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas04_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas04_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas05_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas05_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas05_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas05_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas06_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas06_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas06_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas06_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas07_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas07_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas07_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas07_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas08_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas08_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas08_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas08_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas_Completa_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propuestas_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propuestas_Completa_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Ramos_Completo_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Ramos_Completo_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Ramos_Completo_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Ramos_Completo_PutCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos01_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos01_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos02_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos02_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos03_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos03_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos04_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos04_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos04_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos04_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos_Completa_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recibos_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Recibos_Completa_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_AgendaCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_AgendaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_RegistroCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Ultimas_ReferenciasCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Ultimas_ReferenciasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salud_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Salud_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salud_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Salud_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros01_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros01_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros02_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros02_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros03_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros03_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros04_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros04_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros04_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros04_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros_Completa_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Siniestros_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Siniestros_Completa_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes01_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes01_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes02_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes02_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes03_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes03_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes_Completa_GetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubAgentes_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As SubAgentes_Completa_Get_CRIPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubDominio_OFFCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_OFFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubDominio_ONCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_ONCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub VerPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As VerPorcentajeCompresionCompletedEventArgs)
    
End Namespace
