''' <summary>
''' One sale read back from the save file, a row as Form1.WriteToSaveFile writes it.
''' </summary>
Public Class Eyore_SaveRecord
    Public ListDate As Date
    Public ItemNo As String
    Public Title As String = ""
    Public StartPrice As Double
    Public Reserve As Double
    Public SoldFor As Double
    Public Shipping As Double
    Public Insurance As Double
    Public CostUnit As Double
    Public CostShipping As Double
    Public CostPacking As Double
    Public OptionPictures As String
    Public OptionBuyNow As Boolean
    Public OptionSubtitle As Boolean
    Public OptionGallery As Boolean
    Public OptionBold As Boolean
    Public OptionTenDay As Boolean
    Public OptionSlideShow As Boolean
    Public OptionHighlight As Boolean
    Public OptionSuperSize As Boolean
    Public OptionBorder As Boolean
    Public OptionPicturePack As Boolean
    Public OptionDesigner As Boolean
    Public OptionScheduled As Boolean
    Public OptionGiftService As Boolean
    Public OptionFeaturedPlus As Boolean
    Public OptionFeaturedG As Boolean
    Public OptionFeaturedH As Boolean

    ''' <summary>
    ''' Reads the next row, in the column order of OpenSaveFile's header. The header row is read
    ''' past and leaves Title empty. Returns True once a row is read; a row that cannot be read
    ''' leaves Title empty and returns True only at the end of the file, so the caller's loop ends.
    ''' </summary>
    Public Function LoadRecord(ByVal FileNum As Integer) As Boolean
        Dim DateText As String = ""
        Dim Figure As Double
        Try
            Input(FileNum, DateText)
            If DateText = "DateListed" Then
                LineInput(FileNum)
                Return True
            End If
            Input(FileNum, ItemNo)
            Input(FileNum, Title)
            ' Income, Expense and the eBay and Overstock figures are worked out again on restore.
            For i As Integer = 1 To 8
                Input(FileNum, Figure)
            Next
            Input(FileNum, StartPrice)
            Input(FileNum, Reserve)
            Input(FileNum, SoldFor)
            Input(FileNum, Shipping)
            Input(FileNum, Insurance)
            Input(FileNum, CostUnit)
            Input(FileNum, CostShipping)
            Input(FileNum, CostPacking)
            Input(FileNum, OptionPictures)
            Input(FileNum, OptionBuyNow)
            Input(FileNum, OptionSubtitle)
            Input(FileNum, OptionGallery)
            Input(FileNum, OptionBold)
            Input(FileNum, OptionTenDay)
            Input(FileNum, OptionSlideShow)
            Input(FileNum, OptionHighlight)
            Input(FileNum, OptionSuperSize)
            Input(FileNum, OptionBorder)
            Input(FileNum, OptionPicturePack)
            Input(FileNum, OptionDesigner)
            Input(FileNum, OptionScheduled)
            Input(FileNum, OptionGiftService)
            Input(FileNum, OptionFeaturedPlus)
            Input(FileNum, OptionFeaturedG)
            Input(FileNum, OptionFeaturedH)
            ' The Yahoo figures end the row.
            For i As Integer = 1 To 3
                Input(FileNum, Figure)
            Next
            ListDate = CDate(DateText)
            Return True
        Catch ex As Exception
            Title = ""
            Return EOF(FileNum)
        End Try
    End Function
End Class
