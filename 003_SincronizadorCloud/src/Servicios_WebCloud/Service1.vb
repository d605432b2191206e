' Declares the asynchronous-completion plumbing for a SOAP client class built on
' SoapHttpClientProtocol, for each remote operation it names. Each operation has a private
' SendOrPostCallback field and a public event with the same name stem, listed in the same order,
' so a finished background call can be routed from its callback to the event for that operation.
' The operations fall into families: numbered Get/Put pairs for each data area, Get-only variants
' with a _CRIP suffix, and single operations for compression, directory setup, registration, space
' queries and subdomain switching. Url, Timeout and credentials come from the base class, so one
' Service1 instance holds both the connection settings and this callback state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each private field up to the Boolean below holds the System.Threading.SendOrPostCallback
        ''' for one operation, named after that operation with OperationCompleted added. A
        ''' SendOrPostCallback takes one Object state. When such a delegate is given to the base
        ''' class's InvokeAsync as its completion callback, that state arrives as the
        ''' InvokeCompletedEventArgs of the finished call, posted through the SynchronizationContext
        ''' captured when the call began. Fields start as Nothing, so each must be assigned before
        ''' it is handed on. Because the class is marked DebuggerStepThrough, the debugger steps
        ''' over its code, so breakpoints belong in subscribing handlers.
        ''' </summary>
        Private VerPorcentajeCompresionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' VerPorcentajeCompresion and ModificarPorcentajeCompresion share the PorcentajeCompresion
        ''' stem but are separate operations. Each has exactly one callback slot and no numbered
        ''' variant.
        ''' </summary>
        Private ModificarPorcentajeCompresionOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Get_Lista_SubAgentes is independent of the SubAgentes Get/Put family further down. It
        ''' has its own callback and event, so its completion is never reported on any SubAgentes
        ''' event.
        ''' </summary>
        Private Get_Lista_SubAgentesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Guarda_Registro_WebSer and Guarda_Registro_TEST, declared further down, are distinct
        ''' operations with distinct slots, so completing one never raises the other's event.
        ''' </summary>
        Private Guarda_Registro_WebSerOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Chequea_Nuevos_Ficheros_SubAgentesNN2 keeps the NN2 suffix in both its field and its
        ''' event. The stem has to stay identical in both for the pairing to hold.
        ''' </summary>
        Private Chequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Three directory-creation operations follow: Crea_Directorios_Inicial_Cloud,
        ''' Crea_Directorios_Cloud and a _DEMO form of the initial one. Separate slots let their
        ''' completions be told apart even when all three run at once on one instance.
        ''' </summary>
        Private Crea_Directorios_Inicial_CloudOperationCompleted As System.Threading.SendOrPostCallback

        Private Crea_Directorios_CloudOperationCompleted As System.Threading.SendOrPostCallback

        Private Crea_Directorios_Inicial_Cloud_DEMOOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Modificar_Numero_BD has a single slot, with no Get or Put partner among these fields.
        ''' </summary>
        Private Modificar_Numero_BDOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Causas_Anulacion_Get is a Get with no matching Put field in the class. A completion for
        ''' it can only come through this slot.
        ''' </summary>
        Private Causas_Anulacion_GetOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Revisa_Agenda is a single operation, apart from FicheroAgenda_Get and Comprime_Agendas,
        ''' which have their own slots further down.
        ''' </summary>
        Private Revisa_AgendaOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The _CRIP callbacks for Siniestros01 to 04 sit here, away from the rest of the
        ''' Siniestros family at the end of the list, and Siniestros_Completa_Get_CRIP is the last
        ''' callback field. Only the declaration order is split; members are reached by name, so the
        ''' placement does not change behaviour.
        ''' </summary>
        Private Siniestros01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros04_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Propuestas family starts with a Completa pair and then numbered pairs 01 through 08,
        ''' each a Get followed by a NoOperativo_..._Put. Worked count: 1 Completa plus 8 numbered
        ''' gives 9 pairs, or 18 fields, and the 9 _CRIP Gets below bring the total to 27. Polizas
        ''' repeats this same 27-field shape.
        ''' </summary>
        Private Propuestas_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas03_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas04_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas04_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas05_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas05_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas06_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas06_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas07_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas07_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas08_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Propuestas08_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The _CRIP variants exist only as Gets, here and in every other family. A Put completion
        ''' therefore always comes through its NoOperativo_ field.
        ''' </summary>
        Private Propuestas_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas04_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas05_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas06_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas07_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Propuestas08_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Extornos family uses Completa plus 01 through 04, giving 5 Get/Put pairs, or 10
        ''' fields. Its 5 _CRIP Gets make 15 in all, the same shape as Recibos and Siniestros.
        ''' </summary>
        Private Extornos_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Extornos_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Extornos01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Extornos02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Extornos03_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos04_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Extornos04_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Extornos _CRIP Gets follow the same Completa, 01 to 04 order as the plain Gets
        ''' above, one slot per Get.
        ''' </summary>
        Private Extornos_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Extornos04_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Companias family is the smallest numbered family with a Completa: Completa plus 01
        ''' and 02 give 3 pairs, or 6 fields, and 3 _CRIP Gets make 9.
        ''' </summary>
        Private Companias_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Companias_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Companias01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Companias01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Companias02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Companias02_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Companias _CRIP Gets mirror the three plain Gets one for one.
        ''' </summary>
        Private Companias_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Companias01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Companias02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Ramos_Completo and Cobertura_Completo break the family pattern. Their Put has no
        ''' NoOperativo_ prefix, their stem uses Completo rather than Completa, and neither has
        ''' numbered or _CRIP variants, so a search for Completa or NoOperativo misses them.
        ''' </summary>
        Private Ramos_Completo_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private Ramos_Completo_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Cobertura_Completo_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private Cobertura_Completo_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The SubAgentes family uses Completa plus 01 through 03, giving 4 pairs, or 8 fields. The
        ''' 4 _CRIP Gets below make 12.
        ''' </summary>
        Private SubAgentes_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_SubAgentes_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_SubAgentes01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_SubAgentes02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_SubAgentes03_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The SubAgentes _CRIP Gets mirror the Completa, 01 to 03 order of the plain Gets.
        ''' </summary>
        Private SubAgentes_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private SubAgentes03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Colectivos, Decesos, Lesiones and Salud each have one Get/NoOperativo Put pair, with no
        ''' Completa or numbered forms. Their four _CRIP Gets follow as a block in the same order.
        ''' </summary>
        Private Colectivos_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Colectivos_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Decesos_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Decesos_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Lesiones_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Lesiones_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Salud_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Salud_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Colectivos_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Decesos_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Lesiones_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Salud_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' FicheroAgenda has a Get and a Get_CRIP but no Put of any kind.
        ''' </summary>
        Private FicheroAgenda_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private FicheroAgenda_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Five compression slots: Data, Otros, Cartas, Notas and Agendas. The Descomprime_ set
        ''' below covers the same five names in a different order, plus SiniestrosAutos, which has
        ''' no Comprime_ counterpart here.
        ''' </summary>
        Private Comprime_DataOperationCompleted As System.Threading.SendOrPostCallback

        Private Comprime_OtrosOperationCompleted As System.Threading.SendOrPostCallback

        Private Comprime_CartasOperationCompleted As System.Threading.SendOrPostCallback

        Private Comprime_NotasOperationCompleted As System.Threading.SendOrPostCallback

        Private Comprime_AgendasOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Borra_DirecorioZip sits between the compression and decompression sets and has one slot.
        ''' Its identifier is used exactly as written in both field and event.
        ''' </summary>
        Private Borra_DirecorioZipOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Descomprime_Data, Otros, Agendas and Notas come first. Descomprime_Cartas and
        ''' Descomprime_SiniestrosAutos come after the Notas steps.
        ''' </summary>
        Private Descomprime_DataOperationCompleted As System.Threading.SendOrPostCallback

        Private Descomprime_OtrosOperationCompleted As System.Threading.SendOrPostCallback

        Private Descomprime_AgendasOperationCompleted As System.Threading.SendOrPostCallback

        Private Descomprime_NotasOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Notas steps each have a separate Leer_Evolucion slot:
        ''' Leer_Evolucion_Descompresión_Notas beside Descomprime_Notas, and
        ''' Leer_Evolucion_Generar_Notas after Genera_Ficheros_Notas. This identifier contains an
        ''' accented ó, which VB accepts, so searches or tools that assume ASCII names will not
        ''' match it, and its event carries the same character.
        ''' </summary>
        Private Leer_Evolucion_Descompresión_NotasOperationCompleted As System.Threading.SendOrPostCallback

        Private Genera_Ficheros_NotasOperationCompleted As System.Threading.SendOrPostCallback

        Private Leer_Evolucion_Generar_NotasOperationCompleted As System.Threading.SendOrPostCallback

        Private Descomprime_CartasOperationCompleted As System.Threading.SendOrPostCallback

        Private Descomprime_SiniestrosAutosOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Revisa_Registro, Devuelve_Numero_Registro, Guarda_Registro_TEST and
        ''' Revisa_Ultimas_Referencias each have their own slot. None shares a callback, so their
        ''' results never mix.
        ''' </summary>
        Private Revisa_RegistroOperationCompleted As System.Threading.SendOrPostCallback

        Private Devuelve_Numero_RegistroOperationCompleted As System.Threading.SendOrPostCallback

        Private Guarda_Registro_TESTOperationCompleted As System.Threading.SendOrPostCallback

        Private Revisa_Ultimas_ReferenciasOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Guarda_LogoImg is a single operation with one slot.
        ''' </summary>
        Private Guarda_LogoImgOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Espacio_Ocupado and Espacio_Ocupado_Bytes are separate operations. A handler attached to
        ''' one event never receives the other's result.
        ''' </summary>
        Private Espacio_OcupadoOperationCompleted As System.Threading.SendOrPostCallback

        Private Espacio_Ocupado_BytesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' SubDominio_ON and SubDominio_OFF have separate slots. If both are started together, each
        ''' completes on its own event in whatever order the replies arrive, so no ordering between
        ''' them follows from these declarations.
        ''' </summary>
        Private SubDominio_ONOperationCompleted As System.Threading.SendOrPostCallback

        Private SubDominio_OFFOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Clientes family has only Completa and 01: 2 Get/Put pairs, or 4 fields, and 2 _CRIP
        ''' Gets make 6.
        ''' </summary>
        Private Clientes_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Clientes_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Clientes01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Clientes01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Clientes_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Clientes01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Polizas family matches Propuestas exactly: Completa plus 01 through 08 as
        ''' Get/NoOperativo Put pairs (18 fields), then 9 _CRIP Gets.
        ''' </summary>
        Private Polizas_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas03_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas04_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas04_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas05_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas05_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas06_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas06_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas07_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas07_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas08_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Polizas08_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Polizas _CRIP Gets run Completa, then 01 to 08, matching the plain Gets one for one.
        ''' </summary>
        Private Polizas_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas04_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas05_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas06_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas07_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Polizas08_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Recibos family uses Completa plus 01 through 04, giving 10 fields, with 5 _CRIP Gets
        ''' below.
        ''' </summary>
        Private Recibos_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Recibos_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Recibos01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Recibos02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Recibos03_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos04_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Recibos04_PutOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Recibos _CRIP Gets mirror the Completa, 01 to 04 order above.
        ''' </summary>
        Private Recibos_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos02_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos03_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        Private Recibos04_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Siniestros Get/Put pairs are Completa plus 01 through 04. Of its _CRIP Gets, 01 to
        ''' 04 are declared near the top of the class and Completa is the next field.
        ''' </summary>
        Private Siniestros_Completa_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Siniestros_Completa_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros01_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Siniestros01_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros02_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Siniestros02_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros03_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Siniestros03_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros04_GetOperationCompleted As System.Threading.SendOrPostCallback

        Private NoOperativo_Siniestros04_PutOperationCompleted As System.Threading.SendOrPostCallback

        Private Siniestros_Completa_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' A plain Boolean, not a callback. Like every Boolean field it starts False and changes
        ''' only when code in Service1 assigns it. It is separate from the inherited
        ''' UseDefaultCredentials property, so the value of one says nothing about the other.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' The public events mirror the callback fields one for one and in the same order, 179 of
        ''' each. Each event has the same stem, with Completed in place of OperationCompleted, and
        ''' is typed by its own ...CompletedEventHandler delegate so its arguments can carry that
        ''' operation's result. The compiler does not check the pairing, so a rename must change the
        ''' field, the event and the handler type together. Callers subscribe with AddHandler or a
        ''' WithEvents variable. RaiseEvent with no handler attached does nothing, so nobody sees an
        ''' unwatched completion.
        ''' </summary>
        Public Event VerPorcentajeCompresionCompleted As VerPorcentajeCompresionCompletedEventHandler

        Public Event ModificarPorcentajeCompresionCompleted As ModificarPorcentajeCompresionCompletedEventHandler

        Public Event Get_Lista_SubAgentesCompleted As Get_Lista_SubAgentesCompletedEventHandler

        Public Event Guarda_Registro_WebSerCompleted As Guarda_Registro_WebSerCompletedEventHandler

        Public Event Chequea_Nuevos_Ficheros_SubAgentesNN2Completed As Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEventHandler

        ''' <summary>
        ''' If raised from a callback posted by InvokeAsync, these handlers run on the captured
        ''' SynchronizationContext, for example a Windows Forms UI thread. Without such a context
        ''' they run on a pool thread, so handlers touching shared state must not assume a
        ''' particular thread.
        ''' </summary>
        Public Event Crea_Directorios_Inicial_CloudCompleted As Crea_Directorios_Inicial_CloudCompletedEventHandler

        Public Event Crea_Directorios_CloudCompleted As Crea_Directorios_CloudCompletedEventHandler

        Public Event Crea_Directorios_Inicial_Cloud_DEMOCompleted As Crea_Directorios_Inicial_Cloud_DEMOCompletedEventHandler

        Public Event Modificar_Numero_BDCompleted As Modificar_Numero_BDCompletedEventHandler

        Public Event Causas_Anulacion_GetCompleted As Causas_Anulacion_GetCompletedEventHandler

        Public Event Revisa_AgendaCompleted As Revisa_AgendaCompletedEventHandler

        ''' <summary>
        ''' The Siniestros01 to 04 _CRIP events sit here too, matching the field order rather than
        ''' the family grouping.
        ''' </summary>
        Public Event Siniestros01_Get_CRIPCompleted As Siniestros01_Get_CRIPCompletedEventHandler

        Public Event Siniestros02_Get_CRIPCompleted As Siniestros02_Get_CRIPCompletedEventHandler

        Public Event Siniestros03_Get_CRIPCompleted As Siniestros03_Get_CRIPCompletedEventHandler

        Public Event Siniestros04_Get_CRIPCompleted As Siniestros04_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Propuestas events follow the same 27-member shape as their fields: Completa and 01
        ''' to 08 Get/Put pairs, then the _CRIP Gets.
        ''' </summary>
        Public Event Propuestas_Completa_GetCompleted As Propuestas_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas_Completa_PutCompleted As NoOperativo_Propuestas_Completa_PutCompletedEventHandler

        Public Event Propuestas01_GetCompleted As Propuestas01_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas01_PutCompleted As NoOperativo_Propuestas01_PutCompletedEventHandler

        Public Event Propuestas02_GetCompleted As Propuestas02_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas02_PutCompleted As NoOperativo_Propuestas02_PutCompletedEventHandler

        Public Event Propuestas03_GetCompleted As Propuestas03_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas03_PutCompleted As NoOperativo_Propuestas03_PutCompletedEventHandler

        Public Event Propuestas04_GetCompleted As Propuestas04_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas04_PutCompleted As NoOperativo_Propuestas04_PutCompletedEventHandler

        Public Event Propuestas05_GetCompleted As Propuestas05_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas05_PutCompleted As NoOperativo_Propuestas05_PutCompletedEventHandler

        Public Event Propuestas06_GetCompleted As Propuestas06_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas06_PutCompleted As NoOperativo_Propuestas06_PutCompletedEventHandler

        Public Event Propuestas07_GetCompleted As Propuestas07_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas07_PutCompleted As NoOperativo_Propuestas07_PutCompletedEventHandler

        Public Event Propuestas08_GetCompleted As Propuestas08_GetCompletedEventHandler

        Public Event NoOperativo_Propuestas08_PutCompleted As NoOperativo_Propuestas08_PutCompletedEventHandler

        ''' <summary>
        ''' The Propuestas _CRIP events have no Put counterparts, in line with the fields.
        ''' </summary>
        Public Event Propuestas_Completa_Get_CRIPCompleted As Propuestas_Completa_Get_CRIPCompletedEventHandler

        Public Event Propuestas01_Get_CRIPCompleted As Propuestas01_Get_CRIPCompletedEventHandler

        Public Event Propuestas02_Get_CRIPCompleted As Propuestas02_Get_CRIPCompletedEventHandler

        Public Event Propuestas03_Get_CRIPCompleted As Propuestas03_Get_CRIPCompletedEventHandler

        Public Event Propuestas04_Get_CRIPCompleted As Propuestas04_Get_CRIPCompletedEventHandler

        Public Event Propuestas05_Get_CRIPCompleted As Propuestas05_Get_CRIPCompletedEventHandler

        Public Event Propuestas06_Get_CRIPCompleted As Propuestas06_Get_CRIPCompletedEventHandler

        Public Event Propuestas07_Get_CRIPCompleted As Propuestas07_Get_CRIPCompletedEventHandler

        Public Event Propuestas08_Get_CRIPCompleted As Propuestas08_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Extornos events follow the Completa plus 01 to 04 pattern, 10 Get/Put events and 5
        ''' _CRIP events.
        ''' </summary>
        Public Event Extornos_Completa_GetCompleted As Extornos_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Extornos_Completa_PutCompleted As NoOperativo_Extornos_Completa_PutCompletedEventHandler

        Public Event Extornos01_GetCompleted As Extornos01_GetCompletedEventHandler

        Public Event NoOperativo_Extornos01_PutCompleted As NoOperativo_Extornos01_PutCompletedEventHandler

        Public Event Extornos02_GetCompleted As Extornos02_GetCompletedEventHandler

        Public Event NoOperativo_Extornos02_PutCompleted As NoOperativo_Extornos02_PutCompletedEventHandler

        Public Event Extornos03_GetCompleted As Extornos03_GetCompletedEventHandler

        Public Event NoOperativo_Extornos03_PutCompleted As NoOperativo_Extornos03_PutCompletedEventHandler

        Public Event Extornos04_GetCompleted As Extornos04_GetCompletedEventHandler

        Public Event NoOperativo_Extornos04_PutCompleted As NoOperativo_Extornos04_PutCompletedEventHandler

        Public Event Extornos_Completa_Get_CRIPCompleted As Extornos_Completa_Get_CRIPCompletedEventHandler

        Public Event Extornos01_Get_CRIPCompleted As Extornos01_Get_CRIPCompletedEventHandler

        Public Event Extornos02_Get_CRIPCompleted As Extornos02_Get_CRIPCompletedEventHandler

        Public Event Extornos03_Get_CRIPCompleted As Extornos03_Get_CRIPCompletedEventHandler

        Public Event Extornos04_Get_CRIPCompleted As Extornos04_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Companias events follow Completa plus 01 and 02, then three _CRIP events.
        ''' </summary>
        Public Event Companias_Completa_GetCompleted As Companias_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Companias_Completa_PutCompleted As NoOperativo_Companias_Completa_PutCompletedEventHandler

        Public Event Companias01_GetCompleted As Companias01_GetCompletedEventHandler

        Public Event NoOperativo_Companias01_PutCompleted As NoOperativo_Companias01_PutCompletedEventHandler

        Public Event Companias02_GetCompleted As Companias02_GetCompletedEventHandler

        Public Event NoOperativo_Companias02_PutCompleted As NoOperativo_Companias02_PutCompletedEventHandler

        Public Event Companias_Completa_Get_CRIPCompleted As Companias_Completa_Get_CRIPCompletedEventHandler

        Public Event Companias01_Get_CRIPCompleted As Companias01_Get_CRIPCompletedEventHandler

        Public Event Companias02_Get_CRIPCompleted As Companias02_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Ramos_Completo and Cobertura_Completo events keep the unprefixed Put names of their
        ''' fields.
        ''' </summary>
        Public Event Ramos_Completo_GetCompleted As Ramos_Completo_GetCompletedEventHandler

        Public Event Ramos_Completo_PutCompleted As Ramos_Completo_PutCompletedEventHandler

        Public Event Cobertura_Completo_GetCompleted As Cobertura_Completo_GetCompletedEventHandler

        Public Event Cobertura_Completo_PutCompleted As Cobertura_Completo_PutCompletedEventHandler

        ''' <summary>
        ''' The SubAgentes events follow Completa plus 01 to 03, then four _CRIP events.
        ''' </summary>
        Public Event SubAgentes_Completa_GetCompleted As SubAgentes_Completa_GetCompletedEventHandler

        Public Event NoOperativo_SubAgentes_Completa_PutCompleted As NoOperativo_SubAgentes_Completa_PutCompletedEventHandler

        Public Event SubAgentes01_GetCompleted As SubAgentes01_GetCompletedEventHandler

        Public Event NoOperativo_SubAgentes01_PutCompleted As NoOperativo_SubAgentes01_PutCompletedEventHandler

        Public Event SubAgentes02_GetCompleted As SubAgentes02_GetCompletedEventHandler

        Public Event NoOperativo_SubAgentes02_PutCompleted As NoOperativo_SubAgentes02_PutCompletedEventHandler

        Public Event SubAgentes03_GetCompleted As SubAgentes03_GetCompletedEventHandler

        Public Event NoOperativo_SubAgentes03_PutCompleted As NoOperativo_SubAgentes03_PutCompletedEventHandler

        Public Event SubAgentes_Completa_Get_CRIPCompleted As SubAgentes_Completa_Get_CRIPCompletedEventHandler

        Public Event SubAgentes01_Get_CRIPCompleted As SubAgentes01_Get_CRIPCompletedEventHandler

        Public Event SubAgentes02_Get_CRIPCompleted As SubAgentes02_Get_CRIPCompletedEventHandler

        Public Event SubAgentes03_Get_CRIPCompleted As SubAgentes03_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Colectivos, Decesos, Lesiones and Salud events come as Get/Put pairs, then a _CRIP
        ''' block in the same order.
        ''' </summary>
        Public Event Colectivos_GetCompleted As Colectivos_GetCompletedEventHandler

        Public Event NoOperativo_Colectivos_PutCompleted As NoOperativo_Colectivos_PutCompletedEventHandler

        Public Event Decesos_GetCompleted As Decesos_GetCompletedEventHandler

        Public Event NoOperativo_Decesos_PutCompleted As NoOperativo_Decesos_PutCompletedEventHandler

        Public Event Lesiones_GetCompleted As Lesiones_GetCompletedEventHandler

        Public Event NoOperativo_Lesiones_PutCompleted As NoOperativo_Lesiones_PutCompletedEventHandler

        Public Event Salud_GetCompleted As Salud_GetCompletedEventHandler

        Public Event NoOperativo_Salud_PutCompleted As NoOperativo_Salud_PutCompletedEventHandler

        Public Event Colectivos_Get_CRIPCompleted As Colectivos_Get_CRIPCompletedEventHandler

        Public Event Decesos_Get_CRIPCompleted As Decesos_Get_CRIPCompletedEventHandler

        Public Event Lesiones_Get_CRIPCompleted As Lesiones_Get_CRIPCompletedEventHandler

        Public Event Salud_Get_CRIPCompleted As Salud_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' FicheroAgenda raises only Get and Get_CRIP completions.
        ''' </summary>
        Public Event FicheroAgenda_GetCompleted As FicheroAgenda_GetCompletedEventHandler

        Public Event FicheroAgenda_Get_CRIPCompleted As FicheroAgenda_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' When several compression or decompression calls run at once, each reports on its own
        ''' event. A caller waiting for all of them has to track completion per event.
        ''' </summary>
        Public Event Comprime_DataCompleted As Comprime_DataCompletedEventHandler

        Public Event Comprime_OtrosCompleted As Comprime_OtrosCompletedEventHandler

        Public Event Comprime_CartasCompleted As Comprime_CartasCompletedEventHandler

        Public Event Comprime_NotasCompleted As Comprime_NotasCompletedEventHandler

        Public Event Comprime_AgendasCompleted As Comprime_AgendasCompletedEventHandler

        Public Event Borra_DirecorioZipCompleted As Borra_DirecorioZipCompletedEventHandler

        Public Event Descomprime_DataCompleted As Descomprime_DataCompletedEventHandler

        Public Event Descomprime_OtrosCompleted As Descomprime_OtrosCompletedEventHandler

        Public Event Descomprime_AgendasCompleted As Descomprime_AgendasCompletedEventHandler

        Public Event Descomprime_NotasCompleted As Descomprime_NotasCompletedEventHandler

        ''' <summary>
        ''' This event name contains the same accented ó as its field, and handler declarations must
        ''' use it exactly.
        ''' </summary>
        Public Event Leer_Evolucion_Descompresión_NotasCompleted As Leer_Evolucion_Descompresión_NotasCompletedEventHandler

        Public Event Genera_Ficheros_NotasCompleted As Genera_Ficheros_NotasCompletedEventHandler

        Public Event Leer_Evolucion_Generar_NotasCompleted As Leer_Evolucion_Generar_NotasCompletedEventHandler

        Public Event Descomprime_CartasCompleted As Descomprime_CartasCompletedEventHandler

        Public Event Descomprime_SiniestrosAutosCompleted As Descomprime_SiniestrosAutosCompletedEventHandler

        ''' <summary>
        ''' Each registration-related operation has its own event, so a handler for one never
        ''' receives another's result.
        ''' </summary>
        Public Event Revisa_RegistroCompleted As Revisa_RegistroCompletedEventHandler

        Public Event Devuelve_Numero_RegistroCompleted As Devuelve_Numero_RegistroCompletedEventHandler

        Public Event Guarda_Registro_TESTCompleted As Guarda_Registro_TESTCompletedEventHandler

        Public Event Revisa_Ultimas_ReferenciasCompleted As Revisa_Ultimas_ReferenciasCompletedEventHandler

        Public Event Guarda_LogoImgCompleted As Guarda_LogoImgCompletedEventHandler

        ''' <summary>
        ''' Subscribe to Espacio_Ocupado or Espacio_Ocupado_Bytes according to which operation was
        ''' started; each event fires only for its own operation.
        ''' </summary>
        Public Event Espacio_OcupadoCompleted As Espacio_OcupadoCompletedEventHandler

        Public Event Espacio_Ocupado_BytesCompleted As Espacio_Ocupado_BytesCompletedEventHandler

        Public Event SubDominio_ONCompleted As SubDominio_ONCompletedEventHandler

        Public Event SubDominio_OFFCompleted As SubDominio_OFFCompletedEventHandler

        ''' <summary>
        ''' The Clientes events cover Completa and 01, plus their two _CRIP events.
        ''' </summary>
        Public Event Clientes_Completa_GetCompleted As Clientes_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Clientes_Completa_PutCompleted As NoOperativo_Clientes_Completa_PutCompletedEventHandler

        Public Event Clientes01_GetCompleted As Clientes01_GetCompletedEventHandler

        Public Event NoOperativo_Clientes01_PutCompleted As NoOperativo_Clientes01_PutCompletedEventHandler

        Public Event Clientes_Completa_Get_CRIPCompleted As Clientes_Completa_Get_CRIPCompletedEventHandler

        Public Event Clientes01_Get_CRIPCompleted As Clientes01_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Polizas events repeat the Propuestas shape. When several handlers are attached to
        ''' one event they run in the order attached, and an exception thrown by one stops the later
        ''' handlers from running.
        ''' </summary>
        Public Event Polizas_Completa_GetCompleted As Polizas_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Polizas_Completa_PutCompleted As NoOperativo_Polizas_Completa_PutCompletedEventHandler

        Public Event Polizas01_GetCompleted As Polizas01_GetCompletedEventHandler

        Public Event NoOperativo_Polizas01_PutCompleted As NoOperativo_Polizas01_PutCompletedEventHandler

        Public Event Polizas02_GetCompleted As Polizas02_GetCompletedEventHandler

        Public Event NoOperativo_Polizas02_PutCompleted As NoOperativo_Polizas02_PutCompletedEventHandler

        Public Event Polizas03_GetCompleted As Polizas03_GetCompletedEventHandler

        Public Event NoOperativo_Polizas03_PutCompleted As NoOperativo_Polizas03_PutCompletedEventHandler

        Public Event Polizas04_GetCompleted As Polizas04_GetCompletedEventHandler

        Public Event NoOperativo_Polizas04_PutCompleted As NoOperativo_Polizas04_PutCompletedEventHandler

        Public Event Polizas05_GetCompleted As Polizas05_GetCompletedEventHandler

        Public Event NoOperativo_Polizas05_PutCompleted As NoOperativo_Polizas05_PutCompletedEventHandler

        Public Event Polizas06_GetCompleted As Polizas06_GetCompletedEventHandler

        Public Event NoOperativo_Polizas06_PutCompleted As NoOperativo_Polizas06_PutCompletedEventHandler

        Public Event Polizas07_GetCompleted As Polizas07_GetCompletedEventHandler

        Public Event NoOperativo_Polizas07_PutCompleted As NoOperativo_Polizas07_PutCompletedEventHandler

        Public Event Polizas08_GetCompleted As Polizas08_GetCompletedEventHandler

        Public Event NoOperativo_Polizas08_PutCompleted As NoOperativo_Polizas08_PutCompletedEventHandler

        Public Event Polizas_Completa_Get_CRIPCompleted As Polizas_Completa_Get_CRIPCompletedEventHandler

        Public Event Polizas01_Get_CRIPCompleted As Polizas01_Get_CRIPCompletedEventHandler

        Public Event Polizas02_Get_CRIPCompleted As Polizas02_Get_CRIPCompletedEventHandler

        Public Event Polizas03_Get_CRIPCompleted As Polizas03_Get_CRIPCompletedEventHandler

        Public Event Polizas04_Get_CRIPCompleted As Polizas04_Get_CRIPCompletedEventHandler

        Public Event Polizas05_Get_CRIPCompleted As Polizas05_Get_CRIPCompletedEventHandler

        Public Event Polizas06_Get_CRIPCompleted As Polizas06_Get_CRIPCompletedEventHandler

        Public Event Polizas07_Get_CRIPCompleted As Polizas07_Get_CRIPCompletedEventHandler

        Public Event Polizas08_Get_CRIPCompleted As Polizas08_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Recibos events follow Completa plus 01 to 04, then five _CRIP events.
        ''' </summary>
        Public Event Recibos_Completa_GetCompleted As Recibos_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Recibos_Completa_PutCompleted As NoOperativo_Recibos_Completa_PutCompletedEventHandler

        Public Event Recibos01_GetCompleted As Recibos01_GetCompletedEventHandler

        Public Event NoOperativo_Recibos01_PutCompleted As NoOperativo_Recibos01_PutCompletedEventHandler

        Public Event Recibos02_GetCompleted As Recibos02_GetCompletedEventHandler

        Public Event NoOperativo_Recibos02_PutCompleted As NoOperativo_Recibos02_PutCompletedEventHandler

        Public Event Recibos03_GetCompleted As Recibos03_GetCompletedEventHandler

        Public Event NoOperativo_Recibos03_PutCompleted As NoOperativo_Recibos03_PutCompletedEventHandler

        Public Event Recibos04_GetCompleted As Recibos04_GetCompletedEventHandler

        Public Event NoOperativo_Recibos04_PutCompleted As NoOperativo_Recibos04_PutCompletedEventHandler

        Public Event Recibos_Completa_Get_CRIPCompleted As Recibos_Completa_Get_CRIPCompletedEventHandler

        Public Event Recibos01_Get_CRIPCompleted As Recibos01_Get_CRIPCompletedEventHandler

        Public Event Recibos02_Get_CRIPCompleted As Recibos02_Get_CRIPCompletedEventHandler

        Public Event Recibos03_Get_CRIPCompleted As Recibos03_Get_CRIPCompletedEventHandler

        Public Event Recibos04_Get_CRIPCompleted As Recibos04_Get_CRIPCompletedEventHandler

        ''' <summary>
        ''' The Siniestros Get/Put events end the list, followed by Siniestros_Completa_Get_CRIP.
        ''' Its numbered _CRIP siblings are declared near the start of the events.
        ''' </summary>
        Public Event Siniestros_Completa_GetCompleted As Siniestros_Completa_GetCompletedEventHandler

        Public Event NoOperativo_Siniestros_Completa_PutCompleted As NoOperativo_Siniestros_Completa_PutCompletedEventHandler

        Public Event Siniestros01_GetCompleted As Siniestros01_GetCompletedEventHandler

        Public Event NoOperativo_Siniestros01_PutCompleted As NoOperativo_Siniestros01_PutCompletedEventHandler

        Public Event Siniestros02_GetCompleted As Siniestros02_GetCompletedEventHandler

        Public Event NoOperativo_Siniestros02_PutCompleted As NoOperativo_Siniestros02_PutCompletedEventHandler

        Public Event Siniestros03_GetCompleted As Siniestros03_GetCompletedEventHandler

        Public Event NoOperativo_Siniestros03_PutCompleted As NoOperativo_Siniestros03_PutCompletedEventHandler

        Public Event Siniestros04_GetCompleted As Siniestros04_GetCompletedEventHandler

        Public Event NoOperativo_Siniestros04_PutCompleted As NoOperativo_Siniestros04_PutCompletedEventHandler

        ''' <summary>
        ''' Last event, matching the last callback field.
        ''' </summary>
        Public Event Siniestros_Completa_Get_CRIPCompleted As Siniestros_Completa_Get_CRIPCompletedEventHandler

    End Class

End Namespace
