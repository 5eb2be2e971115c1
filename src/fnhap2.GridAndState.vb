Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fnhap2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents thung As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ldv As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents bthungt As System.Windows.Forms.Button
    ''' <summary>
    ''' As a WithEvents field, any Handles clause on this grid only fires while the field holds the
    ''' grid. Setting it to Nothing silently detaches those handlers.
    ''' </summary>
    Friend WithEvents dluoi As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Declared with Dim at class level, so these fields are Private. Every partial part of fnhap2
    ''' can see them, but other forms cannot, unlike the Friend controls above.
    ''' </summary>
    Dim ds As DataSet
    ''' <summary>
    ''' Starts at 0, the Integer default, until code assigns it. Nothing here ties it to the number
    ''' of rows that exist.
    ''' </summary>
    Dim CurrentRow As Integer
    ''' <summary>
    ''' Starts as Nothing, the String default. It is not an empty string until something assigns it.
    ''' </summary>
    Dim msql As String
    ''' <summary>
    ''' Starts as False, the Boolean default.
    ''' </summary>
    Dim bgmoi As Boolean
    ''' <summary>
    ''' Created by the load, like ds; the grid's save and delete open a new one.
    ''' </summary>
    Private con As OleDbConnection

End Class
