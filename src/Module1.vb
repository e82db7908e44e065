' Holds program-wide settings and drawing state that forms read and write directly. Speed bounds
' default to 1 and 6.
Imports System.Windows.Forms
Imports System.Drawing

Module Module1
    Public SpeedMin As Integer = 1
    Public SpeedMax As Integer = 6
    Public SetSnowCount As Integer = 2000
    Public snowcount As Integer
    Public random As New Random
    Public x() As Integer
    Public y() As Integer
    Public v() As Integer
    Public s() As Integer
    Public graphics As Graphics
    Public rectangle As Rectangle
End Module
