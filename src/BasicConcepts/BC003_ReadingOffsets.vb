' Holds the state of a ctlExample-derived control: a component container, one label and four text
' boxes, two Date fields with a TimeSpan, and six String fields.
Imports FSUIPC
Imports System.ComponentModel


Namespace BasicConcepts
Partial Public Class BC003_ReadingOffsets
    Inherits ctlExample

    Private components As System.ComponentModel.IContainer

    Private label5 As System.Windows.Forms.Label
    Private txtOnGround As System.Windows.Forms.TextBox
    Private txtAircraftType As System.Windows.Forms.TextBox
    Private txtVerticalSpeed As System.Windows.Forms.TextBox
    Private txtAirspeed As System.Windows.Forms.TextBox



    ''' <summary>
    ''' Until assigned, both Date fields hold Date.MinValue and TotalTimePaused holds TimeSpan.Zero.
    ''' </summary>
    Private StartTime As Date
    Private PauseTime As Date
    Private TotalTimePaused As TimeSpan

    ''' <summary>
    ''' Each of these strings is Nothing until assigned.
    ''' </summary>
    Private Variabledurée As String
    Private VariableArrivée As String
    Private Variableflare As String
    Private Variableboisson As String
    Private Variablesandwich As String
    Private Variablerepas As String



End Class
End Namespace
