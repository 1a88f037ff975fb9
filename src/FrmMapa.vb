' Declares the map form's state (load flags, selection points and rectangle, two collections,
' Punto values) and releases its designer components on disposal; here the fields are only
' declared and initialized.
Option Explicit On
Option Infer Off

Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region " Variables del FrmMapa "

    Dim FormMapaCargadoMapa As Boolean = False
    Dim FormMapaCargadoConfiguracion As Boolean = False
    Dim HaySel As Boolean = False
    Dim Traza As New Punto()
    Dim Marca As New Punto()
    Dim Cuadricula As New Collection
    Dim Seleccion As New Collection

#End Region

#Region " Variables de El Mapa "

    Dim OrigenMatriz As New Point()
    Dim AnchoMatriz As New Point()
    Dim CurLoc As New Point()
    ''' <summary>
    ''' SelIni, SelEnd and SelRect are public and start at the origin with zero size.
    ''' </summary>
    Public SelIni As New Point(0, 0)
    Public SelEnd As New Point(0, 0)
    Public SelRect As New Rectangle(0, 0, 0, 0)
    Dim ValPos As Byte = 0

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing components throws.
        Try
            ' Managed components are released only when disposing is True and the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As IContainer

End Class
