Imports System.Drawing.Bitmap
Imports ImageProcess.BitmapLib
Imports ImageProcess.ImageDLL
Imports ImageProcess.ImageDLL.PInvokeWrappers
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports FileOperation.FileOperationCenter
Imports DateVerification
Imports VIBaseLib
Imports VIDef
Imports FZ_CustomControl
Imports FZButils
Imports ProcPrint
Imports ImageFilte

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

    ''' <summary>
    ''' Holds the form's non-visual components. Like any field it is Nothing until something
    ''' assigns it, so code that disposes it or adds to it has to allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Visual Basic turns each Friend WithEvents declaration into a property over a hidden field,
    ''' so code anywhere in the same assembly can read or replace it. Assigning a new instance
    ''' unhooks every Handles-clause handler from the old object and hooks it to the new one. Each
    ''' field is Nothing until something assigns it, so touching any of these labels before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents lblc03 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc04 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc05 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc06 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc07 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc08 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc09 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc10 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc11 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc12 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc13 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc14 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc15 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc16 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc17 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc18 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc19 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc20 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc21 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc22 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc23 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc24 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc25 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc26 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc27 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc28 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc29 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc30 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc31 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc32 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc33 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc34 As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' The labels from lblc03 to lblc99 share one type and differ only in their two-digit suffix.
    ''' Each one is still a separate field, not an element of an array, so no loop can index them
    ''' directly. Code that needs them in sequence has to reach each one by name or gather them into
    ''' a collection itself.
    ''' </summary>
    Friend WithEvents lblc35 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc36 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc37 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc38 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc39 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc40 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc41 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc42 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc43 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc44 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc45 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc46 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc47 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc48 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc49 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc50 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc51 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc52 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc53 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc54 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc55 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc56 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc57 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc58 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc59 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc60 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc61 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc62 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc63 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc64 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc65 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc66 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc67 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc68 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc69 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc70 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc71 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc72 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc73 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc74 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc75 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc76 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc77 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc78 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc79 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc80 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc81 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc82 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc83 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc84 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc85 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc86 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc87 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc88 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc89 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc90 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc91 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc92 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc93 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc94 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc95 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc96 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc97 As FZ_CustomControl.LabelEx
    Friend WithEvents lblc98 As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' Where a name is built from a number, the two-digit form matters. "lblc" &amp;
    ''' 7.ToString("00") gives "lblc07", which matches a declaration, while 7.ToString() gives
    ''' "lblc7", which matches nothing. Renaming any of these fields would also break a lookup by
    ''' name string without any compile error, because such a string is only compared at run time.
    ''' </summary>
    Friend WithEvents lblc99 As FZ_CustomControl.LabelEx
    ''' <summary>
    ''' btnUpdate is the only field here of type ImageButton. Because it is declared WithEvents, a
    ''' method in any partial file of this class can handle its events with a Handles clause that
    ''' names btnUpdate. If the field is later set to Nothing, those handlers are detached and stop
    ''' running until another instance is assigned.
    ''' </summary>
    Friend WithEvents btnUpdate As FZ_CustomControl.ImageButton
    ''' <summary>
    ''' tabOutput is a standard TabPage. grpOverallJudge, RadioButtonEx1 and rdoOverallJudge0
    ''' are declared with it, but the declarations alone do not place them on it.
    ''' </summary>
    Friend WithEvents tabOutput As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declaring grpOverallJudge WithEvents does not by itself make it hold anything. Any Handles
    ''' clause naming it only takes effect once a GroupPanel instance is stored in the field, and a
    ''' handler written for it never runs while the field is still Nothing.
    ''' </summary>
    Friend WithEvents grpOverallJudge As FZ_CustomControl.GroupPanel
    ''' <summary>
    ''' RadioButtonEx1 and rdoOverallJudge0 have the same type. One handler can therefore list an
    ''' event of each in a single Handles clause and run for either button, which keeps their shared
    ''' logic in one place.
    ''' </summary>
    Friend WithEvents RadioButtonEx1 As FZ_CustomControl.RadioButtonEx
    Friend WithEvents rdoOverallJudge0 As FZ_CustomControl.RadioButtonEx

#Region "软键盘"
    ''' <summary>
    ''' Private, so only members of this class, in any of its partial files, can read or change
    ''' it. It starts as False, as every Boolean field does, until something sets it.
    ''' </summary>
    Private stopSetting As Boolean
#End Region
End Class
