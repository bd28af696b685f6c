' Shows one uchet_info record as an editable card and saves it. The data comes from one of two
' places: a caller's dataset and binding source, which the form then shares, or a search table
' merged into DS_POU1. Both routes point KARTPOUBindingSource at the rows, and KARTPOU_Row reads
' its current row. Saving starts at cmdSave and goes through KARTPOUSave, which commits pending
' edits and checks for changes. It then calls KARTPOUCommonSave, which stamps dateiz and merges a
' result table into uchet_info.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports PelreTec.DalreTroService

Friend Class frmPOU
    Inherits System.Windows.Forms.Form
    '---------------------------------------------------------------------------------------

    Public m_Stack As New Stack


    '---------------------------------------------------------------------------------------
    '---------------------------------------------------------------------------------------
    Public ReadOnly Property KARTPOU_Row() As DalreTroService.WDS_TORTEDEX.uchet_infoRow
        Get
            ' Gives the row at KARTPOUBindingSource's current position, as resolved by
            ' Utils.BindingSourceCurrentRow; the save methods treat Nothing as an empty card.
            Return Utils.BindingSourceCurrentRow(KARTPOUBindingSource)
        End Get
    End Property
    '=======================================================================================
    Private m_IsDS_POUChanged As Boolean = False

    Private Property IsDS_POUChanged() As Boolean

        Get

            Return m_IsDS_POUChanged

        End Get


        Set(ByVal value As Boolean)

            m_IsDS_POUChanged = value

        End Set

    End Property



    Public Sub New(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                   ByVal BS As System.Windows.Forms.BindingSource)
        '----------------------------------
        InitializeComponent()
        CLS()

        KARTPOUData(DS, BS)
    End Sub

    Private Sub KARTPOUData(ByVal DS As DalreTroService.WDS_TORTEDEX, _
                           ByVal BS As System.Windows.Forms.BindingSource)

        ' Because the form shares the caller's dataset, the AcceptChanges and Merge calls made on
        ' save change the caller's data too.
        DS_POU1 = DS

        ' Constraints are off so rows can be cleared, merged or edited without unique or key
        ' checks throwing; Load turns them off again.
        DS_POU1.EnforceConstraints = False

        ' Chaining to the caller's BindingSource makes the card follow the same list, including
        ' any sort or filter set on it.
        KARTPOUBindingSource.DataSource = BS

        ' Copied after DataSource is assigned, so the card opens on the record the caller had
        ' selected rather than on the first one.
        KARTPOUBindingSource.Position = BS.Position

    End Sub

    Public Sub New(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable)
        '----------------------------------
        InitializeComponent()
        CLS()

        KARTPOUData(ASearchTable)

        KARTPOUPositionChanged()
    End Sub
    Private Sub KARTPOUData(ByVal ASearchTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable)

        DS_POU1.EnforceConstraints = False

        ' Clearing first keeps only the search results; without it, rows from an earlier load
        ' would remain and rows with matching keys would be merged into them.
        DS_POU1.uchet_info.Clear()

        DS_POU1.uchet_info.Merge(ASearchTable)

        ' Binding straight to the table starts the card at its first row, for example the first of
        ' three search hits.
        KARTPOUBindingSource.DataSource = DS_POU1.uchet_info

        KARTPOUPositionChanged()
    End Sub
    '**********************************************
    Private Sub KARTPOUPositionChanged()
        '*****************************
    End Sub
    '**********************************************
    Private Sub frmCardPOU_Load(ByVal eventSender As System.Object, _
                                ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '**************************************************************************************
        DS_POU1.EnforceConstraints = False
        SetMaxLen()
    End Sub
    Private Sub SetMaxLen()

    End Sub
    '****************************************
    Private Sub cbEconomType_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '************************************
        e.Handled = True
    End Sub
    '**************************************************
    Private Sub CLS()
        '**************************************************

    End Sub

    '***************************************************************************************
    Private Function IsKARTPOURequiredFields() As Boolean
        '**************************************************
        Return True
    End Function

    '***************************************************************************************
    Private Function IsKARTPOULogicCheck() As Boolean
        '**************************************************
        Return True
    End Function


    '***************************************************************************************
    Private Function IsKARTPOUEndEdit(ByVal eEND_EDIT As Utils.END_EDIT) As Boolean
        '***************************************************
        Return True
    End Function
    '***************************************************************************************
    Private Function IsKARTPOUSaved() As Boolean
        '***************************************************************************************

        Me.Validate()

        ' Only validation happens here; the result is True whatever Validate reports.
        Return True

    End Function
    '***************************************************************************************
    Private Function KARTPOUCommonSave() As Boolean
        '***************************************************************************
        Dim nPos As Integer

        ' Checks run only when there is a current row. A failing check leaves through Exit
        ' Function, so the result is False, the Boolean default.
        If KARTPOU_Row Is Nothing = False Then
            If IsKARTPOURequiredFields() = False Then Exit Function

            If IsKARTPOULogicCheck() = False Then Exit Function
        End If

        Dim CurrentDataTable As DalreTroService.WDS_TORTEDEX.uchet_infoDataTable = Nothing

        Dim errorMessages As String = Nothing

        '*****************************************************
        If KARTPOU_Row Is Nothing = True Then
            'ОШИБКА
            MsgBox("Записей нет.")
        Else
            nPos = KARTPOUBindingSource.Position

            ' The edit stamp is written before the result test, so the row carries the new dateiz
            ' even when the save is reported as not done.
            KARTPOU_Row.dateiz = Now


            If CurrentDataTable Is Nothing = True Then
                ' errorMessages is Nothing at this point, so the notice starts with an empty line
                ' followed by the not-saved text.
                MsgBox(errorMessages & vbCrLf & _
                       "    Данные не сохранены!")
            Else
                ' Accepting local edits before the merge lets the merged rows replace committed
                ' values by key. The second AcceptChanges marks the result unchanged, so
                ' GetChanges returns Nothing until the next edit.
                DS_POU1.uchet_info.AcceptChanges()

                DS_POU1.uchet_info.Merge(CurrentDataTable)

                DS_POU1.uchet_info.AcceptChanges()

                MsgBox("Cохранено.", MsgBoxStyle.Information, _
                       "Сохранение карточки")

                Return True
            End If
        End If
    End Function
    '***************************************************************************************
    Private Function KARTPOUSave() As Boolean
        ' Validate pushes the focused control's value into the binding, and EndEdit commits the
        ' current row's pending edit, so GetChanges sees changes typed just before the click.
        Me.Validate()
        KARTPOUBindingSource.EndEdit()
        If DS_POU1.GetChanges Is Nothing = False Then
            Try
                Return KARTPOUCommonSave()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            MsgBox("Изменений не было")
            ' Having no changes counts as success. An exception is shown in a message box, and the
            ' function then returns False.
            Return True
        End If

    End Function

    '***************************************************************************************
    Private Sub cmdSave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The Boolean result is ignored here; the message boxes are the user's only feedback.
        KARTPOUSave()
    End Sub
    Private Sub KARTPOUBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
