' Declares the designer-side half of a partial Windows Forms form: the controls, plus a few
' private fields that hold state. The controls are grouped under panels named panStep1 to panStep6
' and panStep11, and shared Back, Next and Cancel buttons sit outside those panels. The dispose
' override releases the designer's component container before the base form cleans up. The private
' fields vStepN, vPrevStep, vSize and vHarf are only declared here, so any code that reads or
' changes them lives elsewhere in the partial class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAreaNewV4
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if disposing the container throws, so
        ' the form's own window handle and child controls are still released.
        Try
            ' The container is released only on an explicit Dispose (disposing True). During
            ' finalization other managed objects may already be gone. The Nothing check covers a
            ' form whose designer never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the disposing flag on lets Form release its child controls and handle in the
            ' matching mode. Leaving this call out would leak them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach handlers with Handles clauses.
    ''' Friend makes each control reachable from code elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtStep2Help As System.Windows.Forms.TextBox
    Friend WithEvents txtStep2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' LineShape is not a Windows Forms Control. It must sit in a ShapeContainer, which is the
    ''' control that actually hosts and draws it, so each LineShape here is paired with its own
    ''' container.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents nupdownStep3 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The address inputs ipSubNet, ipStart, ipEnd, ipStep4Start and ipStep4End use the
    ''' iptb.IPTextBox type rather than a plain TextBox.
    ''' </summary>
    Friend WithEvents ipSubNet As iptb.IPTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ipEnd As iptb.IPTextBox
    Friend WithEvents ipStart As iptb.IPTextBox
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnStep4Add As System.Windows.Forms.Button
    Friend WithEvents ipStep4End As iptb.IPTextBox
    Friend WithEvents ipStep4Start As iptb.IPTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The list box sits beside the btnStep4Add and btnStep4Del buttons and the ipStep4Start and
    ''' ipStep4End inputs. The code that moves entries into or out of it lives outside this
    ''' declaration.
    ''' </summary>
    Friend WithEvents lstStep4IP As System.Windows.Forms.ListBox
    Friend WithEvents nupdownStep4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnStep4Del As System.Windows.Forms.Button
    Friend WithEvents panStep5 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents nupdownStep5C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep6 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer9 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep11 As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label

    ''' <summary>
    ''' These fields start at their defaults: 0 for the Integers, the page size for vSize and False for
    ''' vHarf. Code that reads vStepN or vPrevStep before assigning them therefore sees 0, not 1.
    ''' </summary>
    Private vStepN As Integer
    ''' <summary>
    ''' Field initializers run in the constructor before its body, so vSize already holds X 597 and
    ''' Y 320 when the controls are built. Point is a structure, so assigning vSize elsewhere copies
    ''' the value rather than sharing it.
    ''' </summary>
    Private vSize As Point = New Point(597, 320)
    Private vHarf As Boolean
    ''' <summary>
    ''' vPrevStep sits beside vStepN and has the same Integer type. Both start at 0 until other code
    ''' assigns them.
    ''' </summary>
    Private vPrevStep As Integer

End Class
