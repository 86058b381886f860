Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Xml.XPath
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraSplashScreen
Imports LoadingCircleProgressGImage
Imports Gold_RemindBoard.workIni
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each of these controls reachable from any code in the same assembly, not only
    ''' from this form. Until a control is assigned to the field it holds Nothing, and touching a
    ''' member on it then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents KryptonLabel108 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Because the field is declared WithEvents, assigning a different label object to it detaches
    ''' any Handles-bound handlers from the old object and attaches them to the new one, so
    ''' replacing the control at run time keeps those handlers working.
    ''' </summary>
    Friend WithEvents lblkal1_2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel107 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal1_1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The buttons from KryptonButton39 down to KryptonButton27 are declared in falling order of
    ''' their numeric suffix. Declaration order here sets neither tab order nor layout: those come
    ''' from TabIndex, position properties and the order in which controls are added to a Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents KryptonButton39 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton38 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton36 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton35 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton34 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton33 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton32 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton31 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton30 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton29 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton28 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton27 As ComponentFactory.Krypton.Toolkit.KryptonButton
    ''' <summary>
    ''' From here the declarations repeat a block of four: a KryptonGroup named kalN_M, then a
    ''' button, a numbered label and a label named lblkalN_M with the same suffix. For example,
    ''' kal6_7 sits beside KryptonButton64, KryptonLabel177 and lblkal6_7.
    ''' </summary>
    Friend WithEvents kal6_7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton64 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel177 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Within the kal6 blocks, the button suffix rises by one and the numbered label suffix by two
    ''' as the group suffix falls. So kal6_6 is declared with KryptonButton65 and KryptonLabel179,
    ''' and kal6_2 with KryptonButton69 and KryptonLabel187.
    ''' </summary>
    Friend WithEvents kal6_6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton65 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel179 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal6_5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton66 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel181 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal6_4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton67 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel183 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal6_3 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton68 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel185 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal6_2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton69 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel187 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal6_2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The kal5 blocks follow the same step rule from lower numbers. kal5_7 goes with
    ''' KryptonButton58 and KryptonLabel163, so kal5_2 ends at KryptonButton63 and KryptonLabel173,
    ''' just before the KryptonButton64 that opens the kal6 run.
    ''' </summary>
    Friend WithEvents kal5_7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton58 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel163 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal5_6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton59 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel165 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal5_5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton60 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel167 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal5_4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton61 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel169 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal5_3 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton62 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel171 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal5_2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton63 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel173 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal5_2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' The kal4 blocks continue the pattern: kal4_7 with KryptonButton52 and KryptonLabel149, and
    ''' kal4_6 with 53 and 151. The pairing holds only by position in these declarations, so code
    ''' that works out one control's name from another's by suffix arithmetic depends on it staying
    ''' unchanged.
    ''' </summary>
    Friend WithEvents kal4_7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton52 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel149 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal4_7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents kal4_6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton53 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel151 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblkal4_6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Renaming a WithEvents field also renames the property the language builds around it, so any
    ''' Handles clause or code that uses the old name stops compiling.
    ''' </summary>
    Friend WithEvents kal4_5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    ''' <summary>
    ''' The class is marked DesignerGenerated and partial, so the Windows Forms designer rewrites
    ''' these declarations whenever the form is edited in it, and hand changes to this list can be
    ''' overwritten. Keep each field's Krypton type, since a Handles clause can only name events
    ''' that the declared type exposes.
    ''' </summary>
    Friend WithEvents KryptonButton54 As ComponentFactory.Krypton.Toolkit.KryptonButton

#Region "///// GLOBALS ////////////////////////////////////"
    ''' <summary>
    ''' JumpList changes reach the taskbar only when Refresh is called. The taskbar API exists only
    ''' from Windows 7 on, so TaskbarManager.IsPlatformSupported should be checked before a jump
    ''' list is created.
    ''' </summary>
    Dim MYjumplist As Microsoft.WindowsAPICodePack.Taskbar.JumpList
    'Array priorit
    'pole statistik
    ''' <summary>
    ''' The field is Nothing until it is first assigned, so any code that reads or parses it must
    ''' allow for that.
    ''' </summary>
    Dim selectedMonth As String

#End Region


End Class
