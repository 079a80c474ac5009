' Picks one product at random from those whose DialogDisplayControler flag is set and shows it in
' a modal MoreProducts dialog. ShowPromotionalDlg builds the candidate list with GetProductsList,
' draws a 1-based position with SelectRandomIndex, and converts it to a list index. Only MSR and
' WCM load their own dialog contents before it is shown, and errors are reported in a message box.
Imports System.Windows.Forms

Public Class PromotionManager

#Region "Constants"
  Private Const TRUE_STRING As String = "True"
  Private Const AMC As String = "AMC"
  Private Const VEM As String = "VEM"
  Private Const VEMExp As String = "VEMExp"
  Private Const DMC As String = "DMC"
  Private Const MSR As String = "MSR"
  Private Const MSRPro As String = "MSRPro"
  Private Const AFM As String = "AFM"
  Private Const VC As String = "VC"
  Private Const SEV As String = "SEV"
  Private Const WCM As String = "WCM"
  Private Const SMP As String = "SMP"
  Private Const ST As String = "ST"
  Private Const MPT As String = "MPT"
#End Region

  Public Sub ShowPromotionalDlg(ByVal parent As Form)
    Try
      Dim prodList As ArrayList    'contains all products for which "Tell Me More" button is enabled
      prodList = GetProductsList()
      ' With no flagged products, no dialog is shown at all.
      If prodList.Count = 0 Then Exit Sub

      Dim i As Integer 'random index number in range 1..Products count
      i = SelectRandomIndex(prodList.Count)
      ' Converts the 1-based draw to a 0-based index; with 3 products a draw of 3 becomes index 2,
      ' the last item.
      i -= 1

      Dim prodName As String  'contains name of product which will be presented in the dialog.

      prodName = CStr(prodList(i))
      Dim moreProductsDlg As New MoreProducts
      ' Any other product name shows the dialog without calling a content setter.
      Select Case prodName
        Case MSR
          moreProductsDlg.SetMSRContents()
        Case WCM
          moreProductsDlg.SetWCMContents()
      End Select

      moreProductsDlg.ShowDialog(parent)
      ' ShowDialog does not dispose the form when it closes, so it is disposed here.
      moreProductsDlg.Dispose()
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Function GetProductsList() As ArrayList
    Try
      Dim al As New ArrayList
      ' A product is added only when its flag equals TRUE_STRING, and the order of these checks
      ' fixes the list order.
      If (DialogDisplayControler.AMC = TRUE_STRING) Then
        al.Add(AMC)
      End If

      If (DialogDisplayControler.VEM = TRUE_STRING) Then
        al.Add(VEM)
      End If

      If (DialogDisplayControler.VEMExp = TRUE_STRING) Then
        al.Add(VEMExp)
      End If

      If (DialogDisplayControler.DMC = TRUE_STRING) Then
        al.Add(DMC)
      End If

      If (DialogDisplayControler.MSR = TRUE_STRING) Then
        al.Add(MSR)
      End If

      If (DialogDisplayControler.MSRPro = TRUE_STRING) Then
        al.Add(MSRPro)
      End If

      If (DialogDisplayControler.VC = TRUE_STRING) Then
        al.Add(VC)
      End If

      If (DialogDisplayControler.SEV = TRUE_STRING) Then
        al.Add(SEV)
      End If

      If (DialogDisplayControler.WCM = TRUE_STRING) Then
        al.Add(WCM)
      End If

      If (DialogDisplayControler.SMP = TRUE_STRING) Then
        al.Add(SMP)
      End If

      If (DialogDisplayControler.ST = TRUE_STRING) Then
        al.Add(ST)
      End If

      If (DialogDisplayControler.MPT = TRUE_STRING) Then
        al.Add(MPT)
      End If

      al.TrimToSize()
      Return al
    Catch ex As Exception
      Return Nothing
    End Try
  End Function

  Private Function SelectRandomIndex(ByVal productCount As Integer) As Integer
    Try
      ' Reseeds the generator from the system timer on every call.
      Randomize()
      ' Rnd returns a value in [0, 1), so the result runs from 1 to productCount; with 4 products
      ' and Rnd 0.6, 4 × 0.6 + 1 = 3.4, truncated to 3.
      Return CInt(Int(productCount * Rnd() + 1))
    Catch ex As Exception
    End Try
  End Function

End Class
