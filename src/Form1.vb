Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with Dim at class level, so this field is Private to the form. It holds Nothing,
    ''' not an empty string, until code assigns it. Code that reads it before then must allow for
    ''' Nothing.
    ''' </summary>
    Dim Pfadzucs As String
    ''' <summary>
    ''' Same rules as the field above: Private, and Nothing until assigned.
    ''' </summary>
    Dim Pfadzuv As String

    ''' <summary>
    ''' This container is Nothing until assigned. Anything that uses or disposes it must check for
    ''' Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
