' Keeps a text value and mirrors it onto one DevExpress bar item, either an edit item or a static
' item. Each constructor passes itself to ScreenSettings.SetLogHistorial with an empty string and
' to ScreenSettings.SetMaxLength with a constant, clears the text, stores its item and subscribes
' to that item's click. SetText and SetTextChecked store a value and show it through
' UpdateDisplay, while GetText and GetStoredText read the same stored field.
Imports DevExpress.XtraBars

Namespace Singletons
    Partial Public NotInheritable Class HistoryTracker
        Private logHistory As String
        Private editItem As DevExpress.XtraBars.BarEditItem
        Private staticItem As DevExpress.XtraBars.BarStaticItem
        Private textValue As String
        Private maxLengthValue As Integer

        ''' <summary>
        ''' Only editItem is assigned, so staticItem stays Nothing and UpdateDisplay writes only
        ''' EditValue.
        ''' </summary>
        Public Sub New(ByVal e As DevExpress.XtraBars.BarEditItem)
            ScreenSettings.SetLogHistorial(Me, "")
            Me.textValue = ""
            ScreenSettings.SetMaxLength(Me, PrimaryResource.GetConstant(314784))
            Me.editItem = e
            AddHandler Me.editItem.ItemClick, AddressOf Me.Item_ItemClick
        End Sub

        ''' <summary>
        ''' Only staticItem is assigned, so editItem stays Nothing and UpdateDisplay writes only
        ''' Caption.
        ''' </summary>
        Public Sub New(ByVal e As DevExpress.XtraBars.BarStaticItem)
            ScreenSettings.SetLogHistorial(Me, "")
            Me.textValue = ""
            ScreenSettings.SetMaxLength(Me, PrimaryResource.GetConstant(314788))
            Me.staticItem = e
            AddHandler Me.staticItem.ItemClick, AddressOf Me.Item_ItemClick
        End Sub

        Public Property LogHistorial() As String
            Get
                Return Me.logHistory
            End Get
            Set(ByVal value As String)
                Me.logHistory = value
            End Set
        End Property

        Public Property MaxLength() As Integer
            Get
                Return Me.maxLengthValue
            End Get
            Set(ByVal value As Integer)
                Me.maxLengthValue = value
            End Set
        End Property

        ''' <summary>
        ''' Stores the string as given, without consulting MaxLength or StandardModuleOne.IsActive.
        ''' </summary>
        Public Sub SetText(ByVal e As String)
            Me.textValue = e
            UpdateDisplay(e)
        End Sub

        Public Function GetText() As String
            Return Me.textValue
        End Function

        ''' <summary>
        ''' Applies the text only while StandardModuleOne.IsActive() returns True. Otherwise the
        ''' stored value and the display keep their previous text. When applied, the stored value is
        ''' the result of TextJoin.Concat, not the caller's original string.
        ''' </summary>
        Public Sub SetTextChecked(ByVal e As String)
            If StandardModuleOne.IsActive() Then
                e = TextJoin.Concat(SecondaryResource.GetString2(745416), e)
                Me.textValue = e
                UpdateDisplay(e)
            End If
        End Sub

        ''' <summary>
        ''' Reads the same field as GetText, so both return whatever the most recent setter stored.
        ''' </summary>
        Public Function GetStoredText() As String
            Return Me.textValue
        End Function

        ''' <summary>
        ''' Shows the text on the bar item that this tracker was given.
        ''' </summary>
        Private Sub UpdateDisplay(ByVal e As String)
            ' The two checks are independent, and each constructor sets just one item, so exactly
            ' one of the writes happens.
            If Me.editItem IsNot Nothing Then Me.editItem.EditValue = e
            If Me.staticItem IsNot Nothing Then Me.staticItem.Caption = e
        End Sub

        Private Sub Item_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        End Sub
    End Class
End Namespace
