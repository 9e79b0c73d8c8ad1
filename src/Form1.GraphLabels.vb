' Declares the form's public, event-capable fields: 50 Labels and one TextBox, with no logic of
' its own. Because the class is Partial, these fields join the other Form1 parts into one class.
' Each field is Nothing until a control is assigned to it, so touching its properties before then
' throws a NullReferenceException.
Imports NationalInstruments.DAQmx   'DAQ
Imports System.Threading            'For multithreading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There are seven XT labels, XT7 down to XT1. With WithEvents, reassigning a field moves any
    ''' Handles-clause handlers to the newly assigned control.
    ''' </summary>
    Public WithEvents XT7 As System.Windows.Forms.Label
    Public WithEvents XT6 As System.Windows.Forms.Label
    Public WithEvents XT5 As System.Windows.Forms.Label
    Public WithEvents XT4 As System.Windows.Forms.Label
    Public WithEvents XT3 As System.Windows.Forms.Label
    Public WithEvents XT2 As System.Windows.Forms.Label
    Public WithEvents XT1 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are eleven YR labels, YR11 down to YR1.
    ''' </summary>
    Public WithEvents YR11 As System.Windows.Forms.Label
    Public WithEvents YR10 As System.Windows.Forms.Label
    Public WithEvents YR9 As System.Windows.Forms.Label
    Public WithEvents YR8 As System.Windows.Forms.Label
    Public WithEvents YR7 As System.Windows.Forms.Label
    Public WithEvents YR6 As System.Windows.Forms.Label
    Public WithEvents YR5 As System.Windows.Forms.Label
    Public WithEvents YR4 As System.Windows.Forms.Label
    Public WithEvents YR3 As System.Windows.Forms.Label
    Public WithEvents YR2 As System.Windows.Forms.Label
    Public WithEvents YR1 As System.Windows.Forms.Label
    Public WithEvents graph_annotation As System.Windows.Forms.Label
    ''' <summary>
    ''' There are eleven XB labels. XB6 being declared before XB7 has no effect, because field order
    ''' plays no part in how they are reached.
    ''' </summary>
    Public WithEvents XB11 As System.Windows.Forms.Label
    Public WithEvents XB10 As System.Windows.Forms.Label
    Public WithEvents XB9 As System.Windows.Forms.Label
    Public WithEvents XB8 As System.Windows.Forms.Label
    Public WithEvents XB6 As System.Windows.Forms.Label
    Public WithEvents XB7 As System.Windows.Forms.Label
    Public WithEvents XB5 As System.Windows.Forms.Label
    Public WithEvents XB4 As System.Windows.Forms.Label
    Public WithEvents XB3 As System.Windows.Forms.Label
    Public WithEvents XB2 As System.Windows.Forms.Label
    Public WithEvents XB1 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are eleven YL labels, YL11 down to YL1.
    ''' </summary>
    Public WithEvents YL11 As System.Windows.Forms.Label
    Public WithEvents YL10 As System.Windows.Forms.Label
    Public WithEvents YL9 As System.Windows.Forms.Label
    Public WithEvents YL8 As System.Windows.Forms.Label
    Public WithEvents YL7 As System.Windows.Forms.Label
    Public WithEvents YL6 As System.Windows.Forms.Label
    Public WithEvents YL5 As System.Windows.Forms.Label
    Public WithEvents YL4 As System.Windows.Forms.Label
    Public WithEvents YL3 As System.Windows.Forms.Label
    Public WithEvents YL2 As System.Windows.Forms.Label
    Public WithEvents YL1 As System.Windows.Forms.Label
    ''' <summary>
    ''' startProgram and stopProgram are typed as Label, not Button, so any handling has to use
    ''' Label events.
    ''' </summary>
    Public WithEvents startProgram As System.Windows.Forms.Label
    Public WithEvents stopProgram As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the only TextBox here, and its Text is a String, so any numeric use must parse it
    ''' first.
    ''' </summary>
    Public WithEvents inputBox1a As System.Windows.Forms.TextBox

End Class
