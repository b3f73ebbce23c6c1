' Declares the text box fields of the mFrmH1208SA form, all Private, all of type
' NnsTextBox.NnsTextBox and all marked WithEvents, so methods in this partial class can bind to
' their events through Handles clauses. The fields are grouped by region: one in the header
' region, a large block in the second region and five in the detail region. Option Strict Off lets
' code in this file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Partial Public Class mFrmH1208SA
    Inherits System.Windows.Forms.Form

#Region "ヘッダ部フォーカス制御"

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new control to it detaches any Handles-bound
    ''' handlers from the old instance and attaches them to the new one; while it holds Nothing, no
    ''' handler fires.
    ''' </summary>
    Private WithEvents txtCD As NnsTextBox.NnsTextBox

    '備考１

#End Region

#Region "ヘッドパネル作成"
    'ヘッドパネル

    'タブコントローラ

#End Region

#Region "保守履歴ナビ部制御"

    ''' <summary>
    ''' The declaration order here does not follow the numeric suffixes, and field order alone
    ''' affects neither event binding nor tab order.
    ''' </summary>
    Private WithEvents txtCYOUAICD As NnsTextBox.NnsTextBox
    Private WithEvents txtSI63 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI62 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI61 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI60 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI59 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI58 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI30 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI6 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI20 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI19 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI18 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI17 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI16 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI21 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI13 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI15 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI24 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI23 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI14 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI22 As NnsTextBox.NnsTextBox
    Private WithEvents txtKANA As NnsTextBox.NnsTextBox
    Private WithEvents txtSI34 As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' txtSI30_11 is a separate field from txtSI30, so a handler naming one does not receive the
    ''' other's events.
    ''' </summary>
    Private WithEvents txtSI30_11 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI29 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI33 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI25 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI28 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI32 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI27 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI31 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI26 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI12 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI11 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI10 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI9 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI8 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI7 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI5 As NnsTextBox.NnsTextBox
    Private WithEvents txtNM As NnsTextBox.NnsTextBox
    Private WithEvents txtSI35 As NnsTextBox.NnsTextBox

#End Region

#Region "明細表示部制御"

    ''' <summary>
    ''' Like the fields above, these are Private, so code outside this class can reach them only
    ''' through members of the class.
    ''' </summary>
    Private WithEvents txtSI65 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI64 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI56 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI38 As NnsTextBox.NnsTextBox
    Private WithEvents txtSI37 As NnsTextBox.NnsTextBox

#End Region

End Class
