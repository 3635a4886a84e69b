<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Work_Order_Map
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form disposal runs even if disposing the component
        ' container throws. That base disposal releases the window handle and the child controls.
        Try
            ' disposing is False when the call comes from the finalizer, and then only the base
            ' class work runs here. components stays Nothing unless a container is assigned to it,
            ' and this check skips it in that case instead of throwing a NullReferenceException.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs after the container has been released, so the form tears down its own handle
            ' and controls last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A plain Integer that starts at 0 for each new instance of the form. VB arithmetic is
    ''' overflow-checked by default, so decrementing past Integer.MinValue throws an
    ''' OverflowException rather than wrapping.
    ''' </summary>
    Private Countdown As Integer
    ''' <summary>
    ''' Holds at most one Work_Order_Code_Form reference and is Nothing until assigned. If that form
    ''' is closed after being shown modelessly, it is disposed, but this field still points to it.
    ''' Showing it again would then throw an ObjectDisposedException, so check IsDisposed or create
    ''' a new instance first.
    ''' </summary>
    Private frmWork_Order_Code_Form As Work_Order_Code_Form

    ''' <summary>
    ''' There are twelve flags, one per equipment picture, and all start False. These declarations
    ''' alone allow any mix of them to be True at the same time.
    ''' </summary>
    Private Backhoe As Boolean
    Private Cement As Boolean
    Private Crane As Boolean
    Private DumpTruck As Boolean
    Private Forklift As Boolean
    Private Landscaping As Boolean
    ''' <summary>
    ''' Inside this class, the name Level means this Boolean field. It shadows any other member or
    ''' type named Level that is in scope.
    ''' </summary>
    Private Level As Boolean
    Private Mixer As Boolean
    Private Multi_Meter As Boolean
    Private PaintBrush As Boolean
    Private Tape_Measure As Boolean
    ''' <summary>
    ''' This is the last equipment flag. The twelve flags match the twelve btn_ pictures by name,
    ''' which makes it easy to add or remove a tool in both places together.
    ''' </summary>
    Private Tractor As Boolean

    ''' <summary>
    ''' Each counter holds one block's stage as a plain Integer, and every counter starts at 0
    ''' whenever a new form instance is created. The type sets no range, so a value beyond the last
    ''' stage can be stored unless the code that assigns it checks first. The names use the
    ''' BlockN_ConstructionStage pattern, while the pictures use pb_Block_N. Code that builds one
    ''' name from the other has to handle both patterns.
    ''' </summary>
    Private Block1_ConstructionStage As Integer
    Private Block2_ConstructionStage As Integer
    Private Block3_ConstructionStage As Integer
    Private Block4_ConstructionStage As Integer
    Private Block5_ConstructionStage As Integer
    Private Block6_ConstructionStage As Integer
    Private Block7_ConstructionStage As Integer
    Private Block8_ConstructionStage As Integer
    Private Block9_ConstructionStage As Integer
    Private Block10_ConstructionStage As Integer
    Private Block11_ConstructionStage As Integer
    Private Block12_ConstructionStage As Integer
    Private Block13_ConstructionStage As Integer
    Private Block14_ConstructionStage As Integer
    Private Block15_ConstructionStage As Integer
    Private Block16_ConstructionStage As Integer
    Private Block17_ConstructionStage As Integer
    Private Block18_ConstructionStage As Integer
    Private Block19_ConstructionStage As Integer
    Private Block20_ConstructionStage As Integer
    Private Block21_ConstructionStage As Integer
    Private Block22_ConstructionStage As Integer
    Private Block23_ConstructionStage As Integer
    Private Block24_ConstructionStage As Integer
    Private Block25_ConstructionStage As Integer
    Private Block26_ConstructionStage As Integer
    Private Block27_ConstructionStage As Integer
    Private Block28_ConstructionStage As Integer
    Private Block29_ConstructionStage As Integer
    Private Block30_ConstructionStage As Integer
    Private Block31_ConstructionStage As Integer
    Private Block32_ConstructionStage As Integer
    Private Block33_ConstructionStage As Integer
    Private Block34_ConstructionStage As Integer
    Private Block35_ConstructionStage As Integer
    Private Block36_ConstructionStage As Integer
    Private Block37_ConstructionStage As Integer
    Private Block38_ConstructionStage As Integer
    Private Block39_ConstructionStage As Integer
    ''' <summary>
    ''' Unlike the pictures, these counters are declared in plain numeric order. A counter's
    ''' position in this list matches its number.
    ''' </summary>
    Private Block40_ConstructionStage As Integer
    Private Block41_ConstructionStage As Integer
    Private Block42_ConstructionStage As Integer
    Private Block43_ConstructionStage As Integer
    Private Block44_ConstructionStage As Integer
    Private Block45_ConstructionStage As Integer
    Private Block46_ConstructionStage As Integer
    Private Block47_ConstructionStage As Integer
    Private Block48_ConstructionStage As Integer
    Private Block49_ConstructionStage As Integer
    Private Block50_ConstructionStage As Integer
    Private Block51_ConstructionStage As Integer
    Private Block52_ConstructionStage As Integer
    Private Block53_ConstructionStage As Integer
    Private Block54_ConstructionStage As Integer
    Private Block55_ConstructionStage As Integer
    Private Block56_ConstructionStage As Integer
    Private Block57_ConstructionStage As Integer
    Private Block58_ConstructionStage As Integer
    Private Block59_ConstructionStage As Integer
    Private Block60_ConstructionStage As Integer
    Private Block61_ConstructionStage As Integer
    Private Block62_ConstructionStage As Integer
    Private Block63_ConstructionStage As Integer
    Private Block64_ConstructionStage As Integer
    Private Block65_ConstructionStage As Integer
    Private Block66_ConstructionStage As Integer
    Private Block67_ConstructionStage As Integer
    Private Block68_ConstructionStage As Integer
    Private Block69_ConstructionStage As Integer
    Private Block70_ConstructionStage As Integer
    Private Block71_ConstructionStage As Integer
    Private Block72_ConstructionStage As Integer
    Private Block73_ConstructionStage As Integer
    Private Block74_ConstructionStage As Integer
    ''' <summary>
    ''' Counters end at block 75. A stage for any higher-numbered picture cannot be stored in a
    ''' field of this class.
    ''' </summary>
    Private Block75_ConstructionStage As Integer

End Class
