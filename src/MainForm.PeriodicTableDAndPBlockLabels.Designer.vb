Imports System.Data.Sql
Imports Microsoft.VisualBasic.PowerPacks
Imports System
Imports System.Management
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal
Imports WMPLib
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Info"

    ''' <summary>
    ''' Each label is declared WithEvents so that handler methods can attach to it through a
    ''' Handles clause. Assigning another Label to one of these fields detaches those handlers
    ''' from the old label and attaches them to the new one. Setting a field to Nothing leaves
    ''' its handlers with no event source. Because the fields are Public, code outside the form
    ''' can swap a label and move its handlers with it. Renaming or removing a field breaks
    ''' compilation of every Handles clause that names it. The regions only group the
    ''' declarations and do not affect the order of events.
    ''' </summary>
    Public WithEvents bi As System.Windows.Forms.Label

    Public WithEvents te As System.Windows.Forms.Label
    Public WithEvents se As System.Windows.Forms.Label
    Public WithEvents as_Renamed As System.Windows.Forms.Label
    Public WithEvents lbs As System.Windows.Forms.Label

#End Region
#Region "Info 2"

    Public WithEvents p As System.Windows.Forms.Label
    Public WithEvents o As System.Windows.Forms.Label
    Public WithEvents n As System.Windows.Forms.Label
    Public WithEvents pb As System.Windows.Forms.Label
    Public WithEvents sn As System.Windows.Forms.Label
    Public WithEvents tI As System.Windows.Forms.Label
    Public WithEvents ge As System.Windows.Forms.Label

#End Region
#Region "Printers"

    Public WithEvents In_Renamed As System.Windows.Forms.Label
    Public WithEvents ga As System.Windows.Forms.Label
    Public WithEvents c As System.Windows.Forms.Label
    Public WithEvents aI As System.Windows.Forms.Label

#End Region
#Region "laptops"

    Public WithEvents fr As System.Windows.Forms.Label
    Public WithEvents une As System.Windows.Forms.Label
    Public WithEvents uno As System.Windows.Forms.Label

#End Region
#Region "Tablets"

    Public WithEvents hg As System.Windows.Forms.Label
    Public WithEvents au As System.Windows.Forms.Label

#End Region
#Region "Demo"

    Public WithEvents cd As System.Windows.Forms.Label
#End Region
#Region "Upper Banner"

    Public WithEvents ag As System.Windows.Forms.Label
    Public WithEvents zn As System.Windows.Forms.Label
#End Region
#Region "Sofware categories"

    Public WithEvents cu As System.Windows.Forms.Label
    Public WithEvents uns As System.Windows.Forms.Label
    Public WithEvents unh As System.Windows.Forms.Label
    Public WithEvents pt As System.Windows.Forms.Label
    Public WithEvents ir As System.Windows.Forms.Label
#End Region
#Region "Detailed Categories"



    Public WithEvents pd As System.Windows.Forms.Label
#End Region
#Region "Products"

    Public WithEvents rh As System.Windows.Forms.Label
    Public WithEvents ni As System.Windows.Forms.Label
    Public WithEvents co As System.Windows.Forms.Label
    Public WithEvents unp As System.Windows.Forms.Label
    Public WithEvents os As System.Windows.Forms.Label
    Public WithEvents re As System.Windows.Forms.Label
    Public WithEvents ru As System.Windows.Forms.Label
    Public WithEvents tc As System.Windows.Forms.Label
    Public WithEvents fe As System.Windows.Forms.Label
#End Region
#Region "additional categories"

    Public WithEvents mn As System.Windows.Forms.Label
    Public WithEvents ta As System.Windows.Forms.Label
    Public WithEvents mo As System.Windows.Forms.Label
#End Region
#Region "Diplay Categories and products"

    Public WithEvents nb As System.Windows.Forms.Label
    Public WithEvents cr As System.Windows.Forms.Label
    Public WithEvents v As System.Windows.Forms.Label
    Public WithEvents unq As System.Windows.Forms.Label


    Public WithEvents act As System.Windows.Forms.Label

#End Region
#Region "Canned software"
    Public WithEvents hf As System.Windows.Forms.Label
#End Region


    Public WithEvents lan As System.Windows.Forms.Label

End Class
