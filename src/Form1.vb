' Computes a vehicle's speed from the length of a skid mark and a tyre-road adherence coefficient,
' on one Windows form. TextBox2 holds the coefficient, and clicking any of the 66 radio buttons
' spread over the tab pages copies that button's caption into it. Button1 then reads the length
' from TextBox1 and the coefficient from TextBox2. It writes the speed in m/s to TextBox3 and in
' km/h to TextBox4. The handlers share no state except the text of these boxes, so the coefficient
' has to be in TextBox2 before Button1 is pressed; Button2 closes the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so the Handles clauses below attach when
    ''' InitializeComponent assigns the control to its field. A control that is never assigned there
    ''' sends no events to these handlers.
    ''' </summary>
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents RadioButton22 As RadioButton
    Friend WithEvents RadioButton21 As RadioButton
    Friend WithEvents RadioButton20 As RadioButton
    Friend WithEvents RadioButton19 As RadioButton
    Friend WithEvents RadioButton18 As RadioButton
    Friend WithEvents RadioButton17 As RadioButton
    Friend WithEvents RadioButton16 As RadioButton
    Friend WithEvents RadioButton15 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton32 As RadioButton
    Friend WithEvents RadioButton31 As RadioButton
    Friend WithEvents RadioButton30 As RadioButton
    Friend WithEvents RadioButton29 As RadioButton
    Friend WithEvents RadioButton28 As RadioButton
    Friend WithEvents RadioButton27 As RadioButton
    Friend WithEvents RadioButton26 As RadioButton
    Friend WithEvents RadioButton25 As RadioButton
    Friend WithEvents RadioButton24 As RadioButton
    Friend WithEvents RadioButton23 As RadioButton
    Friend WithEvents RadioButton40 As RadioButton
    Friend WithEvents RadioButton39 As RadioButton
    Friend WithEvents RadioButton38 As RadioButton
    Friend WithEvents RadioButton37 As RadioButton
    Friend WithEvents RadioButton36 As RadioButton
    Friend WithEvents RadioButton35 As RadioButton
    Friend WithEvents RadioButton34 As RadioButton
    Friend WithEvents RadioButton33 As RadioButton
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label20 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents RadioButton43 As RadioButton
    Friend WithEvents RadioButton42 As RadioButton
    Friend WithEvents RadioButton41 As RadioButton
    Friend WithEvents RadioButton46 As RadioButton
    Friend WithEvents RadioButton45 As RadioButton
    Friend WithEvents RadioButton44 As RadioButton
    Friend WithEvents Label27 As Label
    Friend WithEvents RadioButton52 As RadioButton
    Friend WithEvents RadioButton51 As RadioButton
    Friend WithEvents RadioButton50 As RadioButton
    Friend WithEvents RadioButton49 As RadioButton
    Friend WithEvents RadioButton48 As RadioButton
    Friend WithEvents RadioButton47 As RadioButton
    Friend WithEvents Label28 As Label
    Friend WithEvents RadioButton58 As RadioButton
    Friend WithEvents RadioButton57 As RadioButton
    Friend WithEvents RadioButton56 As RadioButton
    Friend WithEvents RadioButton55 As RadioButton
    Friend WithEvents RadioButton54 As RadioButton
    Friend WithEvents RadioButton53 As RadioButton
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents RadioButton66 As RadioButton
    Friend WithEvents RadioButton65 As RadioButton
    Friend WithEvents RadioButton64 As RadioButton
    Friend WithEvents RadioButton63 As RadioButton
    Friend WithEvents RadioButton62 As RadioButton
    Friend WithEvents RadioButton61 As RadioButton
    Friend WithEvents RadioButton60 As RadioButton
    Friend WithEvents RadioButton59 As RadioButton
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label

    Public Sep As Short
    Public SepC As Short

    ''' <summary>
    ''' InitializeComponent has to run first because every handler reads or writes these controls.
    ''' Assigning the controls to the WithEvents fields is also what hooks up the Handles lists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container can be Nothing when the designer added no non-visual
            ' components, so the check avoids a call on Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call sits in Finally, so the base form still releases its handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' A coefficient picked from the tables goes into "Coff. di aderenza".
    ''' </summary>
    Private Sub RadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click,
            RadioButton7.Click, RadioButton8.Click, RadioButton9.Click, RadioButton10.Click, RadioButton11.Click, RadioButton12.Click,
            RadioButton13.Click, RadioButton14.Click, RadioButton15.Click, RadioButton16.Click, RadioButton17.Click, RadioButton18.Click,
            RadioButton19.Click, RadioButton20.Click, RadioButton21.Click, RadioButton22.Click, RadioButton23.Click, RadioButton24.Click,
            RadioButton25.Click, RadioButton26.Click, RadioButton27.Click, RadioButton28.Click, RadioButton29.Click, RadioButton30.Click,
            RadioButton31.Click, RadioButton32.Click, RadioButton33.Click, RadioButton34.Click, RadioButton35.Click, RadioButton36.Click,
            RadioButton37.Click, RadioButton38.Click, RadioButton39.Click, RadioButton40.Click, RadioButton41.Click, RadioButton42.Click,
            RadioButton43.Click, RadioButton44.Click, RadioButton45.Click, RadioButton46.Click, RadioButton47.Click, RadioButton48.Click,
            RadioButton49.Click, RadioButton50.Click, RadioButton51.Click, RadioButton52.Click, RadioButton53.Click, RadioButton54.Click,
            RadioButton55.Click, RadioButton56.Click, RadioButton57.Click, RadioButton58.Click, RadioButton59.Click, RadioButton60.Click,
            RadioButton61.Click, RadioButton62.Click, RadioButton63.Click, RadioButton64.Click, RadioButton65.Click, RadioButton66.Click
        ' The sender is always one of the radio buttons named in the Handles list, so the cast
        ' holds. The caption is copied as it stands and replaces whatever TextBox2 held. Clicking
        ' a button that is already checked just copies the same text again. The caption must start
        ' with a number that Val can read, with a comma decimal allowed because Button1 converts
        ' it. Otherwise Button1 computes with f = 0.
        TextBox2.Text = CType(sender, RadioButton).Text
    End Sub

    ''' <summary>
    ''' Speed from the skid mark length L [m] and the coefficient f: v = sqrt(2 g f L).
    ''' Val reads only a decimal point, so a decimal comma is turned into one first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val reads only the leading numeric part and returns 0 for text that does not start with
        ' a number. An empty box therefore gives L = 0 and a speed of 0.00, with no error. A
        ' thousands separator breaks the reading: "1,234.5" becomes "1.234.5", and Val stops at
        ' the second point, giving 1.234.
        Dim L As Double = Val(TextBox1.Text.Replace(",", "."))
        Dim f As Double = Val(TextBox2.Text.Replace(",", "."))
        ' The 9.81 is g in m/s². For example, L = 20 and f = 0.7 give 2 × 9.81 × 0.7 × 20 =
        ' 274.68, so v ≈ 16.5735 m/s. If the product is negative, for instance when a "-" is
        ' entered, Math.Sqrt returns NaN instead of throwing, and that value is formatted into the
        ' boxes.
        Dim v As Double = Math.Sqrt(2 * 9.81 * f * L)
        TextBox3.Text = Format(v, "0.00")
        ' The factor 3.6 converts m/s to km/h, and it is applied to the unrounded v. The km/h
        ' figure can therefore differ from 3.6 times the displayed m/s value: 16.5735 × 3.6 shows
        ' 59.66, while 16.57 × 3.6 would show 59.65.
        TextBox4.Text = Format(v * 3.6, "0.00")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing runs the normal form close sequence, which can end in the Dispose override
        ' above.
        Me.Close()
    End Sub
End Class
