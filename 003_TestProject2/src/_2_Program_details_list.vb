' Coded steps for the program list screen: select a user type, enter a location by simulated
' typing, and type a search term taken from bound data into the quick-search box.
Imports ArtOfTest.WebAii.Core
Imports ArtOfTest.WebAii.Design
Imports ArtOfTest.WebAii.Design.Execution

Imports ArtOfTest.WebAii.Controls
Imports ArtOfTest.WebAii.ObjectModel
Imports ArtOfTest.WebAii.Win32
Imports ArtOfTest.WebAii.Win32.Dialogs
Imports ArtOfTest.WebAii
Imports ArtOfTest.WebAii.Silverlight.UI

Public Class _2_Program_details_list
    Inherits BaseWebAiiTest

#Region " Dynamic Pages "
    Private _pages As Pages
    ''' <summary>
    ''' Created lazily from Manager.Current on first read and then reused by every step of this
    ''' instance.
    ''' </summary>
    Public ReadOnly Property Pages() As Pages
        Get
            If _pages Is Nothing Then
                _pages = New Pages(Manager.Current)
            End If

            Return _pages
        End Get
    End Property
#End Region

    <CodedStep("Open ComboBox 'IcUserTypesCombobox'.", RequiresSilverlight:=True)> _
    Public Sub _12Program_details_list_CodedStep()
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.IcUserTypesCombobox.CastAs(Of ComboBox)().SelectedIndex = 0
    End Sub

    <CodedStep("Type 'http://www.programs.example.' into TxtLocationTextbox", RequiresSilverlight:=True)> _
    Public Sub _12Program_details_list_CodedStep1()
        ' Cleared before typing so the keystrokes replace the old value instead of appending to
        ' it.
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtLocationTextbox.Text = ""
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtLocationTextbox.User.TypeText("http://www.programs.example/", 50)
    End Sub

    <CodedStep("Type 'A program' into TxtQuickSearchWatermarkedtextbox_0", RequiresSilverlight:=True)> _
    Public Sub _12Program_details_list_CodedStep2()
        ' Typed without clearing first, so any text already in the search box stays in front of
        ' the data value read under "search".
        Me.Pages.PolarisBuildPolarisQA.SilverlightApp.TxtQuickSearchWatermarkedtextbox_0.User.TypeText(Data("search"), 50)
    End Sub
End Class
