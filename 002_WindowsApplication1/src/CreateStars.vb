' Declares the CreateStars form's designer half: a Dispose override that frees its component
' container, the Friend WithEvents text boxes, combo box, radio buttons, label and button it
' shows, and private fields for an OleDb data set and adapter, row counts, numeric results and
' paths. No field here has an initializer, so each starts as Nothing or zero.
Imports System.IO
Imports System.Data.OleDb
Imports System.Globalization.CultureInfo
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CreateStars
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False, the call comes from finalization and managed components
            ' must not be touched; components stays Nothing if no designer component was ever
            ' added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents LongAscNodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LongPeriphelionTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EccentrictyTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InclinationTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SemiMajorAxisTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EpochTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Planet_IDXTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Moon_IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxStarsText As System.Windows.Forms.TextBox
    Friend WithEvents AtmHazeDenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stellar_TypeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PrintConfCtrl As System.Windows.Forms.Button
    Friend WithEvents LANTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ObliquityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoBTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoGTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AlbedoRTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LANTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ObliquityTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SidRotPeriodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MeanLongitudeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LongPerihelionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LongAscNodeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Star_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBox1 As System.Windows.Forms.TextBox
    Friend WithEvents System_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StellarTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelRandom As System.Windows.Forms.RadioButton
    Friend WithEvents SelCustom As System.Windows.Forms.RadioButton


    ''' <summary>
    ''' Dim at class level makes these fields Private, shared by every method of the form.
    ''' </summary>
    Dim rownumber As Integer
    Dim ds As DataSet
    Dim myAdapter As OleDbDataAdapter
    Dim sql As String

    ''' <summary>
    ''' These counts are 0 until assigned, so loops bounded by them run no times.
    ''' </summary>
    Dim MaxStarRows As Integer
    Dim MaxPlanetRows As Integer
    Dim MaxMoonRows As Integer

    Dim CalcResult As Double
    Dim DegResult As Double
    Dim VolResult As Double
    ''' <summary>
    ''' These strings are Nothing, not empty, until set, so calling a member on them first throws.
    ''' </summary>
    Dim OrbiterRootPath As String
    Dim CurDir As String

    Dim Lstar As Double
    Dim Inner_Boundry As Double
    Dim Outer_Boundry As Double


End Class
