' Declares the controls, timers and private state fields of the ANA window form, a Windows Forms
' form marked as designer-generated. No logic is declared here, so every field keeps its type's
' default value until other code assigns it.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
Imports System.ServiceModel.Security
Imports FastReport
Imports FastReport.Data
Imports FastReport.Bars
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Components added to this IContainer are disposed along with the container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods in ANA handle these controls' events through Handles clauses, and
    ''' assigning a new object to such a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents Button4 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents P_ANAGIDERLERBILGI As Panel
    Friend WithEvents LABEL_ANA_GIDERLERBILGI As Label
    Friend WithEvents DGV_GIDERLERBILGI As DataGridView
    Friend WithEvents BUTTON_GIDERLERBILGI As Button
    Friend WithEvents LABEL_ANA_GIDERLERSAYISI As Label
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents MenuButton_GiderKasadanOdeme As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents MenuButton_GiderBankadanOdeme As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents TMR_BILGIBALONKONTROL As Timer
    Friend WithEvents TMR_SERVIS As Timer
    Friend WithEvents Label_AktifYilUyari As Label
    Friend WithEvents VSeperator15 As ElleFen.ContextManager
    Friend WithEvents BTN_BILDIRIM As Button
    Friend WithEvents TMR_DUYURU_MESAJ As Timer
    Friend WithEvents VSeperator16 As ElleFen.ContextManager
    Friend WithEvents BTN_MESAJ As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents TMR_FIRMA_MAIL_DOGRULAMA As Timer
    Friend WithEvents TMR_PRO As Timer
    Friend WithEvents RAPORDOSYALARINIİNDİRToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel_GorevCubugu As Panel
    Friend WithEvents SaysaTab2 As SaysaTab
    Friend WithEvents SaysaTab1 As SaysaTab
    Friend WithEvents Panel_Ana As Panel

    ''' <summary>
    ''' Dim at class level makes these fields Private to ANA. The class-typed references are Nothing
    ''' until they are assigned, so they must be set before any member is called on them.
    ''' </summary>
    Dim Class_BASE As Class1
    ''' <summary>
    ''' This flag is a String, unlike the Boolean flags beside it, so its default is Nothing rather
    ''' than False.
    ''' </summary>
    Dim FLG_BASEAKTAR As String
    Dim FLG_BASETABLEDOLDUR As Boolean
    Dim CLS_COZUNURLUK As Class_Cozunurluk
    Dim CLS_MSQL As Class_MSQL
    Dim FORM_TAMAMLANDI As Boolean
    Dim CLS_FORMBILGI As Class_AnaMenuBilgi
    Dim PNL_SECILI As Boolean
    ''' <summary>
    ''' Numeric fields here and further down start at zero, and Boolean ones such as TMR_TICK start
    ''' at False.
    ''' </summary>
    Dim LBL_SURES As Long
    Dim FLG_İMLEC As Integer
    Dim FLG_SOLDEVIR As Integer
    Dim FLG_YEDEKLEMESENARYOSU As Integer
    Dim YEDEK_TAMAMLANDI As Boolean
    Dim CLS_GUNCELLEME As Guncelleme
    Dim GUNCELLEME_SURES As Long
    Dim FRM_FATURAKASA As Cls_Fatura
    Dim LBL_SURES1 As Long
    Dim LBL_SURES2 As Long
    Dim LBL_KONTROL As Integer
    Dim TMR_TICK As Boolean
End Class
End Namespace
