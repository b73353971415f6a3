' Builds the fixed-width request record for the ACA200 report from the screen held by
' frmReport.ACA200, and resets that screen's inputs. GetData joins the district code, report
' title, ten class from/to pairs and ten column definitions in a fixed order, so the order of the
' Append calls is the record layout. ClearField either resets the whole screen, putting the
' district back to the logon position, or clears just one group box chosen by name.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucACA200
   Inherits System.Windows.Forms.UserControl

#Region "Support Functions"
   ''' <summary>
   ''' Reads from frmReport.ACA200, not from Me, so the values come from the instance the report
   ''' form holds. If each GetFixedLengthString call yields exactly its given width, the record is 2
   ''' + 30 + 20 x 2 + 10 x (8 + 8 + 2 + 2) = 272 characters, well inside the 4000 capacity of the
   ''' StringBuilder.
   ''' </summary>
   Private Function GetData() As String
      Dim sb As New System.Text.StringBuilder(4000)
      With frmReport.ACA200

         ' Only the first two characters of the selected district's text are sent. A district must
         ' be selected and its text must be at least two characters long, or ToString or Substring
         ' throws.
         sb.Append(CoreRoutines.GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))        'QA3284
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
         ' Ten class ranges follow, in order 1 to 10, each written as a 2-wide from value and then
         ' a 2-wide to value.
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom1.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo1.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom2.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo2.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom3.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo3.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom4.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo4.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom5.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo5.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom6.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo6.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom7.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo7.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom8.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo8.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom9.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo9.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassFrom10.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtClassTo10.Text, 2, " "c, True))

         ' Each of the ten columns takes four fields in turn: two 8-wide header lines and a 2-wide
         ' Sub from/to pair, which is 20 characters per column.
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col1.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col1.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol1.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol1.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col2.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col2.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol2.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol2.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col3.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col3.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol3.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol3.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col4.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col4.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol4.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol4.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col5.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col5.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol5.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol5.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col6.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col6.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol6.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol6.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col7.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col7.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol7.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol7.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col8.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col8.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol8.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol8.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col9.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col9.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol9.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol9.Text, 2, " "c, True))
         ' The last column ends the record, so a field added after it lengthens the record without
         ' moving any earlier field.
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine1Col10.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtHeaderLine2Col10.Text, 8, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubFromCol10.Text, 2, " "c, True))
         sb.Append(CoreRoutines.GetFixedLengthString(.qtxtSubToCol10.Text, 2, " "c, True))
      End With

      Return sb.ToString
   End Function
#End Region

#Region "Public Methods"
   ''' <summary>
   ''' Full reset. Both group boxes go through modGlobal.ClearControls2, and then the title and
   ''' district are set directly. The district is not emptied but returned to the index stored in
   ''' _intholdLogonGDistPos.
   ''' </summary>
   Public Sub ClearField()
      modGlobal.ClearControls2(GroupBox1.Controls)
      modGlobal.ClearControls2(GroupBox2.Controls)
      qtxtBxRpTitle.Text = ""
      qcmbDistrict.SelectedIndex = _intholdLogonGDistPos
   End Sub

   ''' <summary>
   ''' Partial reset keyed by name. "Major" clears GroupBox1 and "Definition" clears GroupBox2. Any
   ''' other value, including an empty string, does nothing, and the title and district are never
   ''' touched here.
   ''' </summary>
   Public Sub ClearField(ByVal strFieldType As String)
      Select Case strFieldType
         Case "Major"
            modGlobal.ClearControls2(GroupBox1.Controls)
         Case "Definition"
            modGlobal.ClearControls2(GroupBox2.Controls)
         Case Else

      End Select
   End Sub
#End Region

End Class
