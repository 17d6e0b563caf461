' Provides a reusable record toolbar that turns button clicks and function-key shortcuts into
' events for a host form, and drives two BindingSource navigators, one for records and one for
' radif rows. Once its handle is created it takes its parent as a form and turns on KeyPreview, so
' key presses anywhere on that form reach ParentFrm_KeyDown. That handler raises the same events
' as the buttons, but only when the matching button is enabled and, for most keys, visible.
' Setting ToolbarMode raises ModeChanged, and then ChangeMode switches which buttons are enabled.
' Position, current-item and data-source events from either BindingSource refresh the counter text
' and arrow states through SetNavigatorPos or SetNavigatorRadifPos.
Imports DevComponents.DotNetBar
Imports System.ComponentModel

''' <summary>
''' Host code assigns BindingSource, BindingSourceRedif and BackingTo, chooses ToolbarMode and
''' button visibility, and subscribes to the events. Toward the data, the toolbar itself only moves
''' positions and cancels pending edits.
''' </summary>
Public Class PazToolbar
#Region "Enum"
    ''' <summary>
    ''' ChangeMode treats Move and Non as browsing states. Every other value, whether Edit, Add or
    ''' AddRadif, counts as an editing state that turns on OK, Cancel and BtnNewRadif and turns most
    ''' other buttons off.
    ''' </summary>
    Public Enum Mode
        Move
        Edit
        Add
        AddRadif

        Non
    End Enum
    ''' <summary>
    ''' In the ToolbarLanguage setter, any value other than Farsi or English gets the Arabic
    ''' captions.
    ''' </summary>
    Public Enum ToolbarLan
        English
        Farsi
        Arabic
    End Enum
#End Region

#Region "Events"
    Public Event BtnOK_Click()
    Public Event BtnCancel_Click()
    Public Event BtnAdd_Click()
    Public Event BtnEdit_Click()
    Public Event BtnDel_Click()
    Public Event BtnPrinting_Click()
    Public Event BtnBargasht1_Click()
  Public Event BtnFranshiz1_Click()
  Public Event BtnFree1_Click()
  Public Event BtnLabResult1_Click()
  Public Event BtnPOS1_Click()
  Public Event BtnLabErjae1_Click()
  Public Event BtnSearch1_Click()
  Public Event BtnPAtiantReport1_Click()
  Public Event BtnChek1_Click()
  Public Event BtnTaeediey1Click()
  Public Event BtnNewRadif1_Click()
  Public Event BtnDelRadif1_Click()
  Public Event BtnNnextRec_Click()
  Public Event BtnPrevRec_Click()
  Public Event BtnLastRec_Click()
  Public Event BtnFirstRec_Click()
    Public Event BtnNRadif_Click()
    Public Event BtnPRadif_Click()
    Public Event BindingSource_CurentChange1()
    ''' <summary>
    ''' Raised from the ToolbarMode setter before ChangeMode runs, so handlers still see the button
    ''' Enabled states of the previous mode.
    ''' </summary>
    Public Event ModeChanged(ByVal Tmode As Mode)
    ''' <summary>
    ''' Forwards only keys that reach the toolbar control itself; the form-wide shortcuts come
    ''' through ParentFrm_KeyDown instead.
    ''' </summary>
    Public Event KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
#End Region

#Region "Properties"
    ''' <summary>
    ''' Each action button moves focus here before raising its event. If this is left as Nothing,
    ''' the Select call fails, On Error Resume Next skips it, and the event is still raised.
    ''' </summary>
    Public Property BackingTo As System.Windows.Forms.Control

    ''' <summary>
    ''' Filled in HandleCreated from Parent; being WithEvents is what lets ParentFrm_KeyDown receive
    ''' that form's KeyDown.
    ''' </summary>
    Private WithEvents ParentFrm As System.Windows.Forms.Form

    ''' <summary>
    ''' Stored as a Byte and converted back to ToolbarLan by the getter. Captions change only when
    ''' the setter runs, so this initial English value by itself writes no text.
    ''' </summary>
    Private Lan As Byte = CByte(ToolbarLan.English)
    <DefaultValue(ToolbarLan.English)> _
    Public Property ToolbarLanguage() As ToolbarLan
        Get
            Return Lan
        End Get
        Set(value As ToolbarLan)
            ' Each branch rewrites the same twenty button and label captions, so a later call
            ' fully replaces the earlier language. BtnFree is left alone and gets its caption only
            ' through BtnFreeTxt.
            Lan = value
            If value = ToolbarLan.Farsi Then
                Me.btnCancel.Text = "انصراف"
                Me.btnOk.Text = "تاييد"
                Me.btnNewPaz.Text = "پذیرش جدید"
                Me.btnEdit.Text = "ويرايش"
                Me.btnDelPaz.Text = "حذف پذیرش"
                Me.btnPrint.Text = "چاپ"
                Me.BtnPOS.Text = " POS ثبت "
                Me.BtnLabErjae.Text = " لابراتوار "
                Me.BtnNewRadif.Text = "ردیف جدید"
                Me.BtnDelRadif.Text = "حذف ردیف"
                Me.BtnBargasht.Text = "قبض برگشتی"
                Me.BtnFranshiz.Text = "بدون فرانشیز"
                Me.BtnLabResults.Text = "جوابدهی"
                Me.BtnSearch.Text = "جستجو"
                Me.BtnChek.Text = "ثبت چک"
                Me.BtnTaeedieh.Text = "تاییدیه"
                Me.BtnPatiantReport.Text = "گزارش بیمار"
                Me.LbRadif.Text = "ردیف"
                Me.LbOF.Text = "از"
                Me.LbROF.Text = "از"
            ElseIf value = ToolbarLan.English Then
                Me.btnCancel.Text = "Cancel"
                Me.btnOk.Text = "Done"
                Me.btnNewPaz.Text = "New"
                Me.btnEdit.Text = "Edit"
                Me.btnDelPaz.Text = "Del"
                Me.btnPrint.Text = "Print"
                Me.BtnPOS.Text = "POS"
                Me.BtnLabErjae.Text = " DenLabratoar "
                Me.BtnNewRadif.Text = "New Radif"
                Me.BtnDelRadif.Text = "DelRadif"
                Me.BtnBargasht.Text = "Return"
                Me.BtnFranshiz.Text = "WithoutFranshiz"
                Me.BtnLabResults.Text = "Lab Result"
                Me.BtnSearch.Text = "Search"
                Me.BtnChek.Text = "Check"
                Me.BtnTaeedieh.Text = "Taeedieh"
                Me.BtnPatiantReport.Text = "Patiant Report"
                Me.LbRadif.Text = "Radif"
                Me.LbOF.Text = "OF"
                Me.LbROF.Text = "OF"
            Else
                Me.btnCancel.Text = "الخروج"
                Me.btnOk.Text = "موافق"
                Me.btnNewPaz.Text = "القبول الجدید"
                Me.btnEdit.Text = "Edit"
                Me.btnDelPaz.Text = "Del"
                Me.btnPrint.Text = "الطباعة"
                Me.BtnPOS.Text = "POS"
                Me.BtnLabErjae.Text = "DenLabratoar"
                Me.BtnNewRadif.Text = "صف جدید"
                Me.BtnDelRadif.Text = "حذف الصف"
                Me.BtnBargasht.Text = "قبض برگشتی"
                Me.BtnFranshiz.Text = "بدون فرانشیز"
                Me.BtnLabResults.Text = "جوابدهی"
                Me.BtnSearch.Text = "بحث"
                Me.BtnChek.Text = "ثبت چک"
                Me.BtnTaeedieh.Text = "التایید"
                Me.BtnPatiantReport.Text = "گزارش بیمار"
                Me.LbRadif.Text = "صف"
                Me.LbOF.Text = "من"
                Me.LbROF.Text = "من"
            End If
        End Set
    End Property


  ''' <summary>
  ''' The Enter jump in ParentFrm_KeyDown also writes this field, so txtnumrecord reads back the
  ''' last 1-based record number jumped to. Setting the property neither moves the BindingSource nor
  ''' changes TxtNrecPos.
  ''' </summary>
  Private _PosNum As Integer
  Public Property txtnumrecord() As Integer
    Get
      Return _PosNum
    End Get
    Set(ByVal value As Integer)
      _PosNum = value
    End Set
  End Property
    ''' <summary>
    ''' Round trip: setting 3 writes "3" to TxtRadifNo, and its TextChanged handler stores Val("3")
    ''' = 3 back into RadifNum. SetNavigatorRadifPos also writes TxtRadifNo, so RadifNum follows the
    ''' radif source's 1-based position.
    ''' </summary>
    Public Property TxtNumRadif() As Integer
        Get
            Return RadifNum
        End Get
        Set(ByVal value As Integer)
            RadifNum = value
            Me.TxtRadifNo.Text = RadifNum
        End Set
    End Property

    ''' <summary>
    ''' Starts as a new, empty BindingSource, so the radif arrow handlers have an object to call.
    ''' Because the field is WithEvents, assigning a new source through BindingSourceRedif moves the
    ''' Handles wiring to it. The counters refresh only on that source's next DataSourceChanged,
    ''' CurrentChanged or PositionChanged event.
    ''' </summary>
    Private WithEvents _BindingSourceRadif As New BindingSource
    Public Property BindingSourceRedif As BindingSource
        Get
            Return _BindingSourceRadif
        End Get
        Set(ByVal value As BindingSource)
            _BindingSourceRadif = value
        End Set
    End Property


    ''' <summary>
    ''' Starts as Nothing, and the Nprev, Nfirst, Nnext and Nlast handlers use it directly.
    ''' HandleCreated disables Navigator when no source is set at that moment. Assigning a source
    ''' rewires the WithEvents handlers but does not itself call SetNavigatorPos.
    ''' </summary>
    Private WithEvents _BindingSource As BindingSource
    Public Property BindingSource As BindingSource
        Get
            Return _BindingSource
        End Get
        Set(ByVal value As BindingSource)
            _BindingSource = value
        End Set
    End Property


  Private _mode As Mode = Mode.Move
  ' مد (حالت) دستیار : حرکتی-ویرایش-اضافه کردن
  Public Property ToolbarMode() As Mode
    Get
      Return _mode
    End Get
    Set(ByVal value As Mode)
      _mode = value
      RaiseEvent ModeChanged(_mode)
      ' ChangeMode reads _mode rather than taking a parameter, so the field must be stored before
      ' this call.
      ChangeMode()
    End Set
  End Property


  ''' <summary>
  ''' Each visibility pair shows or hides the button together with a second control named for its
  ''' shortcut. ParentFrm_KeyDown also tests Visible for most keys, so hiding a button turns its
  ''' shortcut off as well.
  ''' </summary>
  Public Property ButtonDelete_Visible() As Boolean
    Get
      Return Me.btnDelPaz.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.btnDelPaz.Visible = value
      Me.F8.Visible = value
    End Set
  End Property


  Public Property ButtonAdd_Visible() As Boolean
    Get
      Return Me.btnNewPaz.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.btnNewPaz.Visible = value
      Me.F6.Visible = value
    End Set
  End Property


  Public Property ButtonEdit_Visible() As Boolean
    Get
      Return Me.btnEdit.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.btnEdit.Visible = value
      Me.F7.Visible = value
    End Set
  End Property


  Public Property ButtonPrint_Visible() As Boolean
    Get
      Return Me.btnPrint.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.btnPrint.Visible = value
      Me.F5.Visible = value
    End Set
  End Property
  Public Property ButtonFree_Visible() As Boolean
    Get
      Return Me.BtnFree.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnFree.Visible = value
      Me.F10.Visible = value
    End Set
  End Property
  Public Property ButtonPOS_Visible() As Boolean
    Get
      Return Me.BtnPOS.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnPOS.Visible = value
      Me.ShiftF4.Visible = value
    End Set
  End Property
  Public Property ButtonLabErjae_Visible() As Boolean
    Get
      Return Me.BtnLabErjae.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnLabErjae.Visible = value
      Me.ShiftF3.Visible = value
    End Set
  End Property
  Public Property ButtonLabResult_Visible() As Boolean
    Get
      Return Me.BtnLabResults.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnLabResults.Visible = value
      Me.F9.Visible = value
    End Set
  End Property
  ''' <summary>
  ''' This is the one pair with no second control. BtnPatiantReport has no key in ParentFrm_KeyDown,
  ''' so its event is reached only by clicking.
  ''' </summary>
  Public Property ButtonPatiantReport_Visible() As Boolean
    Get
      Return Me.BtnPatiantReport.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnPatiantReport.Visible = value
    End Set
  End Property
    Public Property ButtonChek_Visible() As Boolean
        Get
            Return Me.BtnChek.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.BtnChek.Visible = value
            Me.ShiftF6.Visible = value
        End Set
    End Property
    Public Property ButtonTaeedieh_Visible() As Boolean
        Get
            Return Me.BtnTaeedieh.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.BtnTaeedieh.Visible = value
            Me.ShiftF7.Visible = value
        End Set
    End Property
  Public Property ButtonNewRadif_Visible() As Boolean
    Get
      Return Me.BtnNewRadif.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnNewRadif.Visible = value
      Me.F11.Visible = value
    End Set
  End Property
  Public Property ButtonDelRadif_Visible() As Boolean
    Get
      Return Me.BtnDelRadif.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnDelRadif.Visible = value
      Me.CtrlF12.Visible = value
    End Set
  End Property
  Public Property ButtonBargasht_Visible() As Boolean
    Get
      Return Me.BtnBargasht.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnBargasht.Visible = value
      Me.F3.Visible = value
    End Set
  End Property

  Public Property ButtonFranshiz_Visible() As Boolean
    Get
      Return Me.BtnFranshiz.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.BtnFranshiz.Visible = value
      Me.F4.Visible = value
    End Set
  End Property
  ''' <summary>
  ''' Hiding Navigator does not disable it. PageUp, PageDown and the mouse wheel test
  ''' Navigator.Enabled rather than Visible, so they still move records.
  ''' </summary>
  Public Property Navigator_Visible() As Boolean
    Get
      Return Me.Navigator.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.Navigator.Visible = value
    End Set
  End Property
  Public Property RadifNavigator_Visible() As Boolean
    Get
      Return Me.RadifNavigator.Visible
    End Get
    Set(ByVal value As Boolean)
      Me.RadifNavigator.Visible = value
    End Set
  End Property

  ''' <summary>
  ''' Shared by TxtNumRadif and TxtRadifNo_TextChanged; because of Val, non-numeric text in
  ''' TxtRadifNo leaves 0 here.
  ''' </summary>
  Public Property RadifNum As Int32
  Private BtnFreeText1 As String
  Public Property BtnFreeTxt As String
    Get
      Return BtnFreeText1
    End Get
    Set(ByVal value As String)
      BtnFreeText1 = value
      Me.BtnFree.Text = value
    End Set
  End Property

#End Region

#Region "SubAndFunction"
  Private BkColor As System.Drawing.Color
  ''' <summary>
  ''' Move enables every action button but leaves OK and Cancel off, and the editing modes largely
  ''' invert that. Under On Error Resume Next a failing assignment is skipped, so one bad line does
  ''' not stop the rest.
  ''' </summary>
  Private Sub ChangeMode()
    On Error Resume Next
    If _mode = Mode.Move Then
      Me.btnCancel.Enabled = False
      Me.btnOk.Enabled = False
      Me.btnDelPaz.Enabled = True
      Me.btnEdit.Enabled = True
      Me.btnNewPaz.Enabled = True
      Me.btnPrint.Enabled = True
      Me.BtnLabResults.Enabled = True
      Me.BtnNewRadif.Enabled = True
      Me.BtnDelRadif.Enabled = True
      Me.BtnFranshiz.Enabled = True
      Me.BtnFree.Enabled = True
      Me.BtnBargasht.Enabled = True
      Me.BtnPOS.Enabled = True
      Me.BtnLabErjae.Enabled = True
      Me.BtnSearch.Enabled = True
      Me.BtnPatiantReport.Enabled = True
      Me.BtnChek.Enabled = True
      Me.BtnTaeedieh.Enabled = True
      If Me.btnNewPaz.Visible Then

      Else
        If Me.btnEdit.Visible Then
        Else
        End If
      End If
      ' In Move, the navigators come back on only when a record source exists. This undoes the
      ' disabling done in HandleCreated or by an earlier editing mode.
      If Not Me._BindingSource Is Nothing Then
        Me.Navigator.Enabled = True
            Me.RadifNavigator.Enabled = True
      End If
    Else
      ' Non enables every button, OK, Cancel and Navigator included, whether or not a source is
      ' set.
      If _mode = Mode.Non Then
        Me.btnCancel.Enabled = True
        Me.btnOk.Enabled = True
        Me.btnDelPaz.Enabled = True
        Me.btnEdit.Enabled = True
        Me.btnNewPaz.Enabled = True
        Me.btnPrint.Enabled = True
        Me.Navigator.Enabled = True
        Me.BtnLabResults.Enabled = True
        Me.BtnNewRadif.Enabled = True
        Me.BtnDelRadif.Enabled = True
        Me.BtnFranshiz.Enabled = True
        Me.BtnFree.Enabled = True
        Me.BtnBargasht.Enabled = True
        Me.BtnPOS.Enabled = True
        Me.BtnLabErjae.Enabled = True
        Me.BtnSearch.Enabled = True
        Me.BtnPatiantReport.Enabled = True
        Me.BtnChek.Enabled = True
        Me.BtnTaeedieh.Enabled = True
      Else
        ' Covers Edit, Add and AddRadif. With Navigator off, PageUp, PageDown and mouse-wheel
        ' moves are blocked, because those paths test Navigator.Enabled.
        Me.btnCancel.Enabled = True
        Me.btnOk.Enabled = True
        Me.btnDelPaz.Enabled = False
        Me.btnEdit.Enabled = False
        Me.btnNewPaz.Enabled = False
        Me.btnPrint.Enabled = False
        Me.Navigator.Enabled = False
        Me.BtnLabResults.Enabled = False
        ' Besides OK and Cancel, BtnNewRadif is the one action button this branch enables, so F11
        ' still works while editing.
        Me.BtnNewRadif.Enabled = True
        Me.BtnDelRadif.Enabled = False
        Me.BtnFree.Enabled = False
        Me.BtnBargasht.Enabled = False
        Me.BtnPOS.Enabled = False
        Me.BtnLabErjae.Enabled = False
        Me.BtnSearch.Enabled = False
        Me.BtnPatiantReport.Enabled = False
        Me.BtnChek.Enabled = False
        Me.BtnTaeedieh.Enabled = False
      End If
    End If
  End Sub
  ''' <summary>
  ''' Writes the 1-based position and the count as text, then sets the four arrows by comparing
  ''' those strings, which VB converts to numbers where needed. Example with Count 5: Position 0
  ''' shows 1 and turns Previous and First off; Position 4 shows 5 and turns Next and Last off;
  ''' Position 2 leaves all four on.
  ''' </summary>
  Private Sub SetNavigatorPos()
    ' With no source the reads fail, and each failing line is skipped instead of raising.
    On Error Resume Next
    Me.TxtNrecPos.Text = Me._BindingSource.Position + 1
    Me.NRecCnt.Text = Me._BindingSource.Count


    Me.Nprev.Enabled = True
    Me.Nfirst.Enabled = True
    Me.Nnext.Enabled = True
    Me.Nlast.Enabled = True
    ' An empty source reports Position -1, shown as 0; a single record shows 1 of 1. Neither
    ' leaves anywhere to move, so all four arrows go off.
    If Me.NRecCnt.Text = 0 Or Me.NRecCnt.Text = 1 Then
      Me.Nprev.Enabled = False
      Me.Nfirst.Enabled = False
      Me.Nnext.Enabled = False
      Me.Nlast.Enabled = False

    Else
      If TxtNrecPos.Text = 1 Then
        Me.Nprev.Enabled = False
        Me.Nfirst.Enabled = False
        Me.Nnext.Enabled = True
        Me.Nlast.Enabled = True

      End If

      ' With Count at least 2, a position cannot be both first and last, so at most one of these
      ' two checks changes the arrows.
      If TxtNrecPos.Text = NRecCnt.Text Then
        Me.Nprev.Enabled = True
        Me.Nfirst.Enabled = True
        Me.Nnext.Enabled = False
        Me.Nlast.Enabled = False
      End If
    End If
  End Sub

    ''' <summary>
    ''' Same scheme for radif rows, with only Next and Previous. Count 3 at Position 0 shows 1 of 3
    ''' with Previous off; at Position 2 it shows 3 of 3 with Next off. Writing TxtRadifNo here also
    ''' updates RadifNum through its TextChanged handler.
    ''' </summary>
    Private Sub SetNavigatorRadifPos()
        On Error Resume Next
        Me.TxtRadifNo.Text = Me._BindingSourceRadif.Position + 1
        Me.NRadifCnt.Text = Me._BindingSourceRadif.Count


        Me.BtnRadifNext.Enabled = True
        Me.BtnRadefPer.Enabled = True
        If Me.NRadifCnt.Text = 0 Or Me.NRadifCnt.Text = 1 Then
            Me.BtnRadifNext.Enabled = False
            Me.BtnRadefPer.Enabled = False

        Else
            If TxtRadifNo.Text = 1 Then
                Me.BtnRadifNext.Enabled = True
                Me.BtnRadefPer.Enabled = False
            End If

            If TxtRadifNo.Text = NRadifCnt.Text Then
                Me.BtnRadifNext.Enabled = False
                Me.BtnRadefPer.Enabled = True

            End If
        End If
    End Sub




#End Region

#Region "_BindingSource & Radif Events"
    ''' <summary>
    ''' Because HandleCreated sets KeyPreview, this runs for every key pressed on the parent form.
    ''' The same key maps to different buttons with and without a modifier: Shift+F6 Chek versus F6
    ''' new, Shift+F7 Taeedieh versus F7 edit, Ctrl+F8 radif delete versus F8 delete, Shift+F3
    ''' LabErjae versus F3 Bargasht, Shift+F4 POS versus F4 Franshiz. The outer Try swallows
    ''' exceptions thrown by host handlers raised from here.
    ''' </summary>
    Private Sub ParentFrm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ParentFrm.KeyDown
        Try
            Select Case e.KeyCode
                ' F2, Escape and F12 test only Enabled, so they still fire while their button is
                ' hidden.
                Case Keys.F2
                    If Me.btnOk.Enabled Then RaiseEvent BtnOK_Click()
                Case Keys.Escape
                    If Me.btnCancel.Enabled Then RaiseEvent BtnCancel_Click()
                Case Keys.F6
                    If e.Shift Then
                        If Me.BtnChek.Enabled And Me.BtnChek.Visible Then RaiseEvent BtnChek1_Click()
                    Else

                        If Me.btnNewPaz.Enabled And Me.btnNewPaz.Visible Then RaiseEvent BtnAdd_Click()
                    End If
                Case Keys.F7
                    If e.Shift Then
                        If Me.BtnTaeedieh.Enabled And Me.BtnTaeedieh.Visible Then RaiseEvent BtnTaeediey1Click()
                    Else
                        If Me.btnEdit.Enabled And Me.btnEdit.Visible Then RaiseEvent BtnEdit_Click()
                    End If

                Case Keys.F8
                    If e.Control Then
                        If Me.BtnDelRadif.Enabled And Me.BtnDelRadif.Visible Then RaiseEvent BtnDelRadif1_Click()
                    Else

                        If Me.btnDelPaz.Enabled And Me.btnDelPaz.Visible Then RaiseEvent BtnDel_Click()
                    End If
                Case Keys.F5
                    If Me.btnPrint.Enabled And Me.btnPrint.Visible Then RaiseEvent BtnPrinting_Click()
                Case Keys.F9
                    If Me.BtnLabResults.Enabled And Me.BtnLabResults.Visible Then RaiseEvent BtnLabResult1_Click()
                Case Keys.F10
                    If Me.BtnFree.Enabled And Me.BtnFree.Visible Then RaiseEvent BtnFree1_Click()
                Case Keys.F11
                    If Me.BtnNewRadif.Enabled And Me.BtnNewRadif.Visible Then RaiseEvent BtnNewRadif1_Click()
                Case Keys.F12
                    If Me.BtnSearch.Enabled Then RaiseEvent BtnSearch1_Click()
                Case Keys.F3
                    If e.Shift Then
                        If Me.BtnLabErjae.Enabled And Me.BtnLabErjae.Visible Then RaiseEvent BtnLabErjae1_Click()
                    Else
                        If Me.BtnBargasht.Enabled And Me.BtnBargasht.Visible Then RaiseEvent BtnBargasht1_Click()
                    End If
                Case Keys.F4
                    If e.Shift Then
                        If Me.BtnPOS.Enabled And Me.BtnPOS.Visible Then RaiseEvent BtnPOS1_Click()
                    Else
                        If Me.BtnFranshiz.Enabled And Me.BtnFranshiz.Visible Then RaiseEvent BtnFranshiz1_Click()
                    End If
                ' Enter is caught at form level, so pressing it in any control on the form tries
                ' to jump to the record number in TxtNrecPos. The valid range is 1 to Count; with
                ' Count 5, typing 3 sets Position 2. With no source, no records or empty text,
                ' nothing happens. Non-numeric text throws in the comparison and lands in the Catch.
                Case Keys.Enter
                    Try
                        If Me._BindingSource Is Nothing OrElse Me._BindingSource.Count = 0 OrElse Me.TxtNrecPos.Text = "" Then
                        ElseIf Me.TxtNrecPos.Text > 0 And Me.TxtNrecPos.Text < Me._BindingSource.Count + 1 Then
                            Me._PosNum = Val(Me.TxtNrecPos.Text)
                            _BindingSource.Position = _PosNum - 1

                        Else
                            MsgBox("!شماره ركورد مورد نظرتان از محدوده خارج است", , "خطاي درخواست")
                        End If
                    Catch ex As Exception
                        MsgBox("")
                    End Try

                ' PageUp and PageDown move the record source only while Navigator is enabled. Any
                ' exception, such as from a Nothing source, is swallowed, and no host navigation
                ' event is raised.
                Case Keys.PageUp
                    Try
                        If Me.Navigator.Enabled Then
                           Me._BindingSource.MoveNext()

                        End If
                    Catch ex As Exception

                    End Try

                Case Keys.PageDown
                    Try
                        If Me.Navigator.Enabled Then
                           Me._BindingSource.MovePrevious()

                        End If
                    Catch ex As Exception

                    End Try
            End Select
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The counters are refreshed before BindingSource_CurentChange1 is raised, so a host handler
    ''' already sees the new position text and arrow states.
    ''' </summary>
    Private Sub _BindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _BindingSource.CurrentChanged
        SetNavigatorPos()
        RaiseEvent BindingSource_CurentChange1()
    End Sub
    ''' <summary>
    ''' A new data source can change Count without moving Position, so the counters are refreshed
    ''' here too; no host event is raised.
    ''' </summary>
    Private Sub _BindingSource_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _BindingSource.DataSourceChanged
        SetNavigatorPos()
    End Sub


    ''' <summary>
    ''' The radif source raises no host event on current change; only its counter and arrows are
    ''' refreshed.
    ''' </summary>
    Private Sub _BindingSourceRadif_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _BindingSourceRadif.CurrentChanged
        SetNavigatorRadifPos()
    End Sub
    Private Sub _BindingSourceRadif_DataSourceChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _BindingSourceRadif.DataSourceChanged
        SetNavigatorRadifPos()
    End Sub


    ''' <summary>
    ''' CancelEdit discards an uncommitted edit on the current item before leaving it. The move then
    ''' raises PositionChanged, which refreshes the counters, and only after that is the host event
    ''' raised. The other three record arrows follow the same order.
    ''' </summary>
    Private Sub Nprev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nprev.Click
        Me._BindingSource.CancelEdit()
        Me._BindingSource.MovePrevious()

        RaiseEvent BtnPrevRec_Click()
    End Sub


    Private Sub Nfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nfirst.Click
        Me._BindingSource.CancelEdit()
        Me._BindingSource.MoveFirst()

        RaiseEvent BtnFirstRec_Click()
    End Sub

    Private Sub Nnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nnext.Click
        Me._BindingSource.CancelEdit()
        Me._BindingSource.MoveNext()

        RaiseEvent BtnNnextRec_Click()
    End Sub

    Private Sub Nlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nlast.Click
        Me._BindingSource.CancelEdit()
        Me._BindingSource.MoveLast()

        RaiseEvent BtnLastRec_Click()
    End Sub


    ''' <summary>
    ''' Together with CurrentChanged, one move can call SetNavigatorPos twice. The method only
    ''' rewrites text and Enabled flags from the source, so a repeat gives the same result.
    ''' </summary>
    Private Sub _BindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _BindingSource.PositionChanged
        SetNavigatorPos()
    End Sub
#End Region

#Region "Form events"
    Private Sub MyFormToolbar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next
        RaiseEvent KeyDown1(sender, e)

    End Sub
    ''' <summary>
    ''' Parent is assigned to a Form variable. If the toolbar sits inside a panel or other
    ''' container, the conversion fails and the error is skipped. ParentFrm then stays Nothing, the
    ''' next line fails too, and the function-key shortcuts never fire.
    ''' </summary>
    Private Sub PazToolbar_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        On Error Resume Next
        ParentFrm = Me.Parent
        ParentFrm.KeyPreview = True

        ' With no record source at this moment, both navigators start disabled. Setting
        ' ToolbarMode to Move after assigning a source turns both back on.
        If _BindingSource Is Nothing Then
            Navigator.Enabled = False
            Me.RadifNavigator.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' A negative Delta, the wheel turned toward the user, moves to the next record, and a positive
    ''' one moves to the previous. Each move first cancels a pending edit and raises no host
    ''' navigation event.
    ''' </summary>
    Private Sub PazToolbar_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        If e.Delta < 0 Then
            If Me.Navigator.Enabled AndAlso Me._BindingSource IsNot Nothing Then
                Me._BindingSource.CancelEdit()
                Me._BindingSource.MoveNext()

            End If
        Else
            If Me.Navigator.Enabled AndAlso Me._BindingSource IsNot Nothing Then
                Me._BindingSource.CancelEdit()
                Me._BindingSource.MovePrevious()

            End If

        End If
    End Sub
    Private Sub PazToolbar_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub
#End Region

#Region "Button events"
    ''' <summary>
    ''' Each action button handler below repeats these two steps: focus moves to BackingTo, then the
    ''' event is raised.
    ''' </summary>
    Private Sub BtnCancel_Clicking(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        _BackingTo.Select()

        RaiseEvent BtnCancel_Click()
    End Sub
    Private Sub BtnOK_Clicking(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        On Error Resume Next
        _BackingTo.Select()
    RaiseEvent BtnOK_Click()
  End Sub

    Private Sub BtnEdit_Clicking(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        On Error Resume Next
        _BackingTo.Select()

        RaiseEvent BtnEdit_Click()
    End Sub

    Private Sub BtnNew_Clicking(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewPaz.Click
        On Error Resume Next
        _BackingTo.Select()
            RaiseEvent BtnAdd_Click()
    End Sub

    Private Sub BtnDel_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelPaz.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnDel_Click()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnPrinting_Click()
    End Sub

    Private Sub TxtNrecPos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNrecPos.KeyPress
        GiveNumberOnly(sender, e)
    End Sub

    Private Sub BtnLabResults_Click(sender As Object, e As EventArgs) Handles BtnLabResults.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnLabResult1_Click()
    End Sub

    Private Sub BtnFree_Click(sender As Object, e As EventArgs) Handles BtnFree.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnFree1_Click()
    End Sub

    Private Sub BtnNewRadif_Click(sender As Object, e As EventArgs) Handles BtnNewRadif.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnNewRadif1_Click()
    End Sub

    Private Sub BtnDelRadif_Click(sender As Object, e As EventArgs) Handles BtnDelRadif.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnDelRadif1_Click()
    End Sub

    Private Sub BtnBargasht_Click(sender As Object, e As EventArgs) Handles BtnBargasht.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnBargasht1_Click()
    End Sub

    Private Sub BtnFranshiz_Click(sender As Object, e As EventArgs) Handles BtnFranshiz.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnFranshiz1_Click()
    End Sub

    ''' <summary>
    ''' The radif arrows cancel a pending edit on the radif source before moving. PositionChanged
    ''' then refreshes the radif counter and RadifNum before BtnNRadif_Click reaches the host.
    ''' </summary>
    Private Sub BtnRadifNext_Click(sender As Object, e As EventArgs) Handles BtnRadifNext.Click
        Me._BindingSourceRadif.CancelEdit()
        Me._BindingSourceRadif.MoveNext()

        RaiseEvent BtnNRadif_Click()
    End Sub

    Private Sub BtnRadefPer_Click(sender As Object, e As EventArgs) Handles BtnRadefPer.Click
        Me._BindingSourceRadif.CancelEdit()
        Me._BindingSourceRadif.MovePrevious()

        RaiseEvent BtnPRadif_Click()
    End Sub


    Private Sub _BindingSourceRadif_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _BindingSourceRadif.PositionChanged
        SetNavigatorRadifPos()
    End Sub

    ''' <summary>
    ''' Keeps RadifNum in step with the text, whether it was typed, set through TxtNumRadif, or
    ''' written by SetNavigatorRadifPos.
    ''' </summary>
    Private Sub TxtRadifNo_TextChanged(sender As Object, e As EventArgs) Handles TxtRadifNo.TextChanged
        RadifNum = Val(TxtRadifNo.Text)
    End Sub
    Private Sub BtnPOS_Click(sender As Object, e As EventArgs) Handles BtnPOS.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnPOS1_Click()
    End Sub

    Private Sub BtnLabErjae_Click(sender As Object, e As EventArgs) Handles BtnLabErjae.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnLabErjae1_Click()
    End Sub

    Private Sub BtnChek_Click(sender As Object, e As EventArgs) Handles BtnChek.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnChek1_Click()
    End Sub

    Private Sub BtnPatiantReport_Click(sender As Object, e As EventArgs) Handles BtnPatiantReport.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnPAtiantReport1_Click()
    End Sub

    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnSearch1_Click()
    End Sub

    ''' <summary>
    ''' Shift+F7 in ParentFrm_KeyDown raises this same BtnTaeediey1Click event, but only while
    ''' BtnTaeedieh is both enabled and visible, and it skips the focus move to BackingTo.
    ''' </summary>
    Private Sub BtnTaeedieh_Click(sender As Object, e As EventArgs) Handles BtnTaeedieh.Click
        On Error Resume Next
        _BackingTo.Select()
        RaiseEvent BtnTaeediey1Click()
    End Sub


#End Region

End Class
