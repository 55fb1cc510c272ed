Option Strict On
Imports System.Globalization

Class GlobalizationClass
    'global ResourceManager
    Private Shared rm As Resources.ResourceManager

    Private Shared Sub InitializeManager()
        If rm Is Nothing Then
            Dim assembly As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
            ' Created once, on first lookup, from the "calvevan.calvevan" resources in this
            ' assembly; later calls reuse it.
            rm = New Resources.ResourceManager("calvevan.calvevan", assembly)
        End If
    End Sub

    Public Shared Function AddCulturesToTree() As List(Of String)
        Dim lstCultures As New List(Of String)
        ' The list is fixed to English then Russian, shown by their English names.
        lstCultures.AddRange(New String() {CultureInfo.GetCultureInfo("en-us").EnglishName, CultureInfo.GetCultureInfo("ru-ru").EnglishName})
        Return lstCultures
    End Function
    Public Shared Function GetResourceValue(ByVal resourceName As String) As String
        'get resource value for current thread culture
        InitializeManager()
        ' Looks up by Application.CurrentCulture. A missing key gives Nothing, which callers treat
        ' as "keep the existing text".
        Return rm.GetString(resourceName, Application.CurrentCulture)
    End Function
    Public Shared Function GetCurrentCultureName() As String
        'get the current culture name
        Return CultureInfo.CurrentCulture.EnglishName
    End Function
    Private Shared Function GetResourceNameForControl(ByVal control As Control) As String
        Dim resourceName As String = String.Empty
        If control IsNot Nothing Then
            ' The key is the control name plus "Text", so btnCancel reads "btnCancelText". A
            ' Nothing control gives an empty key.
            resourceName = String.Format("{0}Text", control.Name)
        End If
        Return resourceName
    End Function
    Public Shared Sub LocalizeForm(ByVal parent As Control)
        'first localize the Form itself
        If parent.GetType().BaseType.FullName = "System.Windows.Forms.Form" Then
            Dim resourceValue As String = String.Empty
            ' Every form shares the key frmHeaderText for its title, whatever the form is named.
            resourceValue = GetResourceValue("frmHeaderText")
            If Not String.IsNullOrEmpty(resourceValue) Then
                parent.Text = resourceValue
            End If
        End If
        'localize all child Controls of the Form
        If parent IsNot Nothing AndAlso parent.Controls.Count > 0 Then
            For Each ctrl As Control In parent.Controls
                Dim resourceValue As String = String.Empty
                'get resource value
                resourceValue = GetResourceValue(GetResourceNameForControl(ctrl))
                'set object Text
                If Not String.IsNullOrEmpty(resourceValue) Then
                    ctrl.Text = resourceValue
                End If
                'Recursive call for child Controls
                If ctrl.Controls.Count > 0 Then
                    ' Descends into containers so that nested controls, such as those inside
                    ' gbInstall, are localized too.
                    LocalizeForm(ctrl)
                End If
            Next
        End If
    End Sub
End Class
