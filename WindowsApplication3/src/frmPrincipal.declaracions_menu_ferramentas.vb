' Declares, for builds where the PocketPC constant is not defined, the menu items and one label of
' the main form as WithEvents fields of the partial class frmPrincipal. Other parts of the class
' can then attach Click handlers to them with Handles clauses. No instance is created here: each
' field is Nothing until a control is assigned to it, so code that touches these fields must run
' after that assignment.
#If Not PocketPC Then
#Region " Referencias "

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports funciones.funciones_varias
Imports Tipos_de_datos.Tipos_constantes
Imports Tipos_de_datos.Tipos_acceso_datos
Imports Tipos_de_datos.Tipos_basicos
Imports VisualizadorRTF
Imports ExportarImportar
Imports forms_comunes
Imports Actualizaciones.Actualizaciones


#End Region

Partial Public Class frmPrincipal
    Inherits formulario_resx.form_resx
#Region " Menu "

#Region " Ferramentas "


    ''' <summary>
    ''' WithEvents ties handlers to the field rather than to one object, so assigning another
    ''' MenuItem to the field moves every Handles-bound handler to the new item and unhooks it from
    ''' the old one.
    ''' </summary>
    Friend WithEvents MenuItemEstudoPechesCalculoAcusticoEngadir As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesCalculoAcusticoEliminar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesFollaValoracion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesCalculoCondensacion As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesXestionMateriais As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarPeches As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarMateriais As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This is the only Label among these fields. WithEvents still lets its events be handled with
    ''' Handles clauses, like the menu items.
    ''' </summary>
    Friend WithEvents lbl_nome_proxecto As System.Windows.Forms.Label
    Friend WithEvents MenuItemUtilidadesCodigoTecnico As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The numbered items 1 to 12 are separate fields, so a Handles clause must list each one it
    ''' serves. A thirteenth item needs its own field here before any handler can name it.
    ''' </summary>
    Friend WithEvents MenuItemUtilidadesCodigoTecnico1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesCodigoTecnico12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemAxudaAcercaVersionMemorias As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesSixpac As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemFerramentasCambiardirectorio As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPechesImportarPeches As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesXestionPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesXestionMateriais_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEstudoPechesImportarPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPeches_CTE As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraPechesXestionPeches_CTE As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these items directly, so renaming or
    ''' removing a field can break callers outside this class, not only its handlers.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesGoolZoom As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemForoMemorias As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemObraDatosTipoObra As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesVisadoA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemUtilidadesVisadoB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTec As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007HR As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Every field in this group has the type System.Windows.Forms.MenuItem. Keeping that type for
    ''' new entries lets existing Click handlers with the standard sender and EventArgs signature be
    ''' shared across them.
    ''' </summary>
    Friend WithEvents MenuItemInformacionTecNormativaCTE2007SIm As System.Windows.Forms.MenuItem
#End Region


#End Region

End Class
#End If
