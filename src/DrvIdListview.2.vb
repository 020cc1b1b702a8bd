' A pop-up form that lists ids as clickable labels and writes the clicked one into the line
' currently selected on the iIIIview form. DrvIdArr runs when the form loads. A click is ignored
' while galneRaData.OnLine is False. Otherwise, Lid_Click or Lidc_Click passes its own label array
' to LidSel and then closes the form. LidSel finds the clicked label in that array and stores the
' resulting id in galneRaData at index Selectline. It then updates and highlights the matching row
' of iIIIview, so Selectline must point at a valid row before any click.
Partial Public Class DrvIdListview
    Inherits System.Windows.Forms.Form

#Region " Labels "

    Public WithEvents _Lidc_52 As System.Windows.Forms.Label
    Public WithEvents _Lid_51 As System.Windows.Forms.Label
    Public WithEvents _Lidc_51 As System.Windows.Forms.Label
    Public WithEvents _Lid_50 As System.Windows.Forms.Label
    Public WithEvents _Lidc_50 As System.Windows.Forms.Label
    Public WithEvents _Lid_49 As System.Windows.Forms.Label
    Public WithEvents _Lidc_49 As System.Windows.Forms.Label
    Public WithEvents _Lid_48 As System.Windows.Forms.Label
    Public WithEvents _Lidc_48 As System.Windows.Forms.Label
    Public WithEvents _Lid_47 As System.Windows.Forms.Label
    Public WithEvents _Lidc_47 As System.Windows.Forms.Label
    Public WithEvents _Lid_46 As System.Windows.Forms.Label
    Public WithEvents _Lidc_46 As System.Windows.Forms.Label
    Public WithEvents _Lid_45 As System.Windows.Forms.Label
    Public WithEvents _Lidc_45 As System.Windows.Forms.Label
    Public WithEvents _Lid_44 As System.Windows.Forms.Label
    Public WithEvents _Lidc_44 As System.Windows.Forms.Label
    Public WithEvents _Lid_43 As System.Windows.Forms.Label
    Public WithEvents _Lidc_43 As System.Windows.Forms.Label
    Public WithEvents _Lid_42 As System.Windows.Forms.Label
    Public WithEvents _Lidc_42 As System.Windows.Forms.Label
    Public WithEvents _Lid_41 As System.Windows.Forms.Label
    Public WithEvents _Lidc_41 As System.Windows.Forms.Label
    Public WithEvents _Lid_40 As System.Windows.Forms.Label
    Public WithEvents _Lidc_40 As System.Windows.Forms.Label
    Public WithEvents _Lid_39 As System.Windows.Forms.Label
    Public WithEvents _Lidc_39 As System.Windows.Forms.Label
    Public WithEvents _Lid_38 As System.Windows.Forms.Label
    Public WithEvents _Lidc_38 As System.Windows.Forms.Label
    Public WithEvents _Lid_37 As System.Windows.Forms.Label
    Public WithEvents _Lidc_37 As System.Windows.Forms.Label
    Public WithEvents _Lid_36 As System.Windows.Forms.Label
    Public WithEvents _Lidc_36 As System.Windows.Forms.Label
    Public WithEvents _Lid_35 As System.Windows.Forms.Label
    Public WithEvents _Lidc_35 As System.Windows.Forms.Label
    Public WithEvents _Lid_34 As System.Windows.Forms.Label
    Public WithEvents _Lidc_34 As System.Windows.Forms.Label
    Public WithEvents _Lid_33 As System.Windows.Forms.Label
    Public WithEvents _Lidc_33 As System.Windows.Forms.Label
    Public WithEvents _Lid_32 As System.Windows.Forms.Label
    Public WithEvents _Lidc_32 As System.Windows.Forms.Label
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents _LIdL_1 As System.Windows.Forms.Label
    Public WithEvents Label361 As System.Windows.Forms.Label
    Public WithEvents _LIdL_4 As System.Windows.Forms.Label
    Public WithEvents _Lid_142 As System.Windows.Forms.Label
    Public WithEvents _Lidc_142 As System.Windows.Forms.Label

    ''' <summary>
    ''' The click handlers pass Lid or Lidc as the array to search, so a clicked label must be an
    ''' element of the array its handler passes.
    ''' </summary>
    Public Lid() As System.Windows.Forms.Label
    Public Lidc() As System.Windows.Forms.Label
    Public LidL() As System.Windows.Forms.Label
#End Region




#Region " Create items* "

    Public Sub DrvIdListview_Load( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' DrvIdArr runs once per load, before any click handler can use the Lid and Lidc arrays.
        DrvIdArr()


    End Sub
        
#End Region

#Region " One Reactive Test "

    Friend Sub Lid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' While offline the click does nothing: galneRaData and iIIIview stay unchanged and this
        ' form stays open.
        If galneRaData.OnLine = False Then Exit Sub
        LidSel(sender, Lid)
        ' The form closes only after LidSel returns, so the choice is already written to iIIIview
        ' when this form goes away.
        Me.Close()
    End Sub

    Friend Sub Lidc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If galneRaData.OnLine = False Then Exit Sub
        ' Same steps as Lid_Click, except the sender is looked up in Lidc instead of Lid.
        LidSel(sender, Lidc)
        Me.Close()
    End Sub


    ''' <summary>
    ''' sender is the clicked label and send is the array to find it in; every write goes to row
    ''' galneRaData.Selectline.
    ''' </summary>
    Public Sub LidSel(ByVal sender As Object, ByVal send As Object)

        Dim ua As Color

        ' The label's position in the array is mapped through TestDIMRev, and the result is stored
        ' as the selected id.
        galneRaData.SelectId(galneRaData.Selectline) = CtrlArr.TestDIMRev(CtrlArr.GetIndex(sender, send))

        iIIIview.Tid(galneRaData.Selectline).Text = galneRaData.SelectId(galneRaData.Selectline)
        ' The description is found by mapping the id back through TestDIM and using the result as
        ' an index into TestCont.
        iIIIview.Tidc(galneRaData.Selectline).Text = galneRaData.TestCont(CtrlArr.TestDIM(galneRaData.SelectId(galneRaData.Selectline)))
        ' Marks the row as having a chosen id, then highlights all four of its cells in Beige.
        galneRaData.SelID(galneRaData.Selectline) = True
        iIIIview.Tid(galneRaData.Selectline).BackColor = Color.Beige
        iIIIview.Tidc(galneRaData.Selectline).BackColor = Color.Beige
        iIIIview.Tid10(galneRaData.Selectline).BackColor = Color.Beige
        iIIIview.Tid16(galneRaData.Selectline).BackColor = Color.Beige

    End Sub

#End Region

End Class
