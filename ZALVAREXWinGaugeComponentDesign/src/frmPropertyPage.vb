' Holds form-level state for a partial form class: a component container, a Gauge reference and
' private Boolean fields, which stay Nothing or False until code assigns them.
#Region "Imports"
Imports System.Resources
Imports System.ComponentModel
Imports System.Windows.Forms

#End Region

Partial Public Class frmPropertyPage
    Inherits System.Windows.Forms.Form

#Region "Variable Declaration"
    Private components As System.ComponentModel.IContainer
    Private defMyControl As Gauge

    Private m_SaveAutoRedraw As Boolean
    ''' <summary>
    ''' Each of these Boolean fields starts as False, since Visual Basic gives Boolean fields that
    ''' default.
    ''' </summary>
    Private m_BackgroundInitFlag As Boolean
    Private m_PanelInitFlag As Boolean
    Private m_TicInitFlag As Boolean
    Private m_PointerInitFlag As Boolean
    Private m_BandInitFlag As Boolean
    Private m_CaptionInitFlag As Boolean
#End Region

End Class
