' Holds the fields of Form4, a Windows Forms window marked as designer-generated, along with a
' Win32 BitBlt import from gdi32.dll. The fields are a Bitmap, angle and coordinate values, many
' Single values and a few flags and Doubles. The drawing and printing namespaces are imported so
' types such as Bitmap can be named without qualification.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Nothing here creates the bitmap, so the field stays Nothing until it is assigned.
    ''' </summary>
    Private memoryImage As Bitmap

    Private t As Long 'hoek
    ''' <summary>
    ''' One As clause covers both X and Y, so each is a 64-bit Long.
    ''' </summary>
    Private X, Y As Long 'x,y waarden
    Private xs, ys As Long 'omrekeningswaarden bij k-wiel
    Private xd, yd As Long 'omrekeningswaarden bij vochtoverdrager
    Private alpha As Single
    Private h, ax, ay As Single 'aangepaste waarde in m x m
    Private xr As Single
    Private yr As Single
    Private xnieuw As Long
    Private ynieuw As Long
    Private av As Single
    Private qm_buit As Single
    Private qm_rec As Single
    Private qm_toev As Single
    Private qm_toev_m3 As Single
    Private qm_toev_m3_h As Single
    Private qm_afv As Single
    Private delta_t As Single
    Private wtw_rendement As Single
    Private wtw_rendement_1 As Single
    Private wtw_rendement_2 As Single
    Private unit_1_cond As Single
    Private unit_2a_cond As Single
    Private unit_2b_cond As Single
    Private unit_3_cond As Single
    Private unit_4_cond As Single
    Private unit_5_cond As Single
    Private unit_6_cond As Single
    Private unit_7a_cond As Single
    Private unit_7b_cond As Single
    Private units_cond As Single
    Private unit_8_cond As Single
    Private flag_cond As Boolean
    Private tw_v_rend As Single
    Private v_terug As Single
    Private v_cond As Single


    Private unit_3_max_av, unit_3_max_dt As Single
    Private unit_3_temp_av, unit_3_nieuw_temp As Single
    Private unit_4_max_av, unit_4_max_dt As Single
    Private unit_4_temp_av, unit_4_nieuw_temp As Single
    Private unit_5_max_av, unit_5_max_dt As Single
    Private unit_5_temp_av, unit_5_nieuw_temp As Single

    ''' <summary>
    ''' Pi is cut to four decimals, so angle arithmetic with it differs slightly from Math.PI; for
    ''' example, 180 times pi divided by 180 gives 3.1415 rather than about 3.14159.
    ''' </summary>
    Private Const pi As Double = 3.1415

    Private str_rend As String
    Private x1, y1, x2, y2 As Single
    Private oud_x1, oud_y1, oud_x2, oud_y2 As Single
    ''' <summary>
    ''' As a 16-bit Short, this flag can hold more than two states, unlike the Boolean flag_cond.
    ''' </summary>
    Private flag_start As Short

    Private tussen_enthalpie As Single
    Private beschikbaar_enthalpie As Single
    Private optel_enthalpie As Single

    Private dauwpunt As Single
    Private piet, tel As Single
    Private eindtemp, beschikbaar, over As Single

    ''' <summary>
    ''' These are Doubles, unlike most fields above, so they keep about 15 to 16 significant digits
    ''' instead of about 7.
    ''' </summary>
    Private a, b, c, d As Double
    Private dauwpunt_aanvoerlucht As Double

    '_______________________________________________________________

    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    '_______________________________________________________________


End Class
