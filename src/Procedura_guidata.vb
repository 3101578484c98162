' Declares part of a Windows Forms class holding the form's private state and communication
' settings, and imports file, threading and Modbus class members so the rest of the class can use
' them unqualified.
Imports System.IO
Imports Controlli.clsModbus
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    '***************************************************************************************************************************
    '***************************************************************************************************************************
    '*********************************************   Dichiarazione variabili   *************************************************
    '***************************************************************************************************************************
    '***************************************************************************************************************************

    Dim cult As String
    ''' <summary>
    ''' Class-level Dim makes these private fields; until assigned, mode starts at 0 and the flag at
    ''' False.
    ''' </summary>
    Dim mode As Integer
    Dim flag_test_configurazione As Boolean

    ''' <summary>
    ''' Public, so code outside the form can set or read this path.
    ''' </summary>
    Public inifile As String                                                ' File per la configurazione del sistema        *

    ''' <summary>
    ''' Stays Nothing until assigned, so indexing it earlier raises a NullReferenceException.
    ''' </summary>
    Dim ricautComs() As String                                              ' ComPort (e' lo stesso di quella principale SMART)*
    Dim ricautIndCom As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer
    Dim ricautAddr As Integer


    Private fw As Integer

    ''' <summary>
    ''' Designer container for the components that belong to the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
