Imports System
Imports System.IO
Imports System.Collections
Imports System.Globalization
Imports System.Resources
Imports System.Reflection
Imports System.ComponentModel
Imports System.Threading
Imports System.Windows.Forms
Imports System.Drawing

Public Class ControlResourceLoader

    ''' <summary>
    ''' Applies the type's embedded resources to the object and to each non-null member field,
    ''' matched by name. An exception while applying them is passed on to the caller, after the
    ''' layout suspended here is resumed.
    ''' </summary>
    Public Shared Sub load_resources(ByVal containerControl As Object)
        If TypeOf containerControl Is Control Then CType(containerControl, Control).SuspendLayout()
        Dim fields As System.Reflection.FieldInfo() = {}
        Try

            Dim t As Type = containerControl.GetType()
            Dim targetMethod As MethodInfo = Nothing

            'Get the resource set for the control item passed in.
            Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
            ' The resource name is built from CurrentCulture, not CurrentUICulture, and only
            ' the full culture name is tried before the neutral file. For example, type
            ' "App.Form1" under "de-DE" gives "App.Form1.de-DE.resources", then
            ' "App.Form1.resources"; "de" alone is never tried.
            Dim resourceName As String = t.FullName & "." & culture.Name & ".resources"
            Dim rs As Stream = t.Assembly.GetManifestResourceStream(resourceName)
            If rs Is Nothing Then
                rs = t.Assembly.GetManifestResourceStream(t.FullName & ".resources")
            End If
            If rs Is Nothing Then
                ' No embedded resources for this type. Silently return.
                Return
            End If
            Dim resSet As ResourceSet = New ResourceSet(rs)
            Dim rde As IDictionaryEnumerator = resSet.GetEnumerator()


            ' Used only as a key set for ContainsKey checks. The values applied come from rm,
            ' which resolves cultures on its own, so the keys found here may come from a
            ' different file than the values rm returns.
            Dim resources_ht As Hashtable = New Hashtable
            Do While rde.MoveNext()
                resources_ht.Add(rde.Key, rde.Value)
            Loop
            resSet.Close()

            ' A resource file with no entries leaves the object unchanged.
            If resources_ht.Count = 0 Then
                Return
            End If

            'get fields using reflection
            Dim fc As Integer
            If TypeOf containerControl Is Component Then

                'if the containing control is a component control then the
                'fields we are interested will be the ones in the derived classes

                'count no. component fields to initialize the array
                fc = 0
                Dim bt As Type = t
                While bt IsNot Nothing
                    Dim bft As System.Reflection.FieldInfo() = bt.GetFields(BindingFlags.Instance Or BindingFlags.Public _
                        Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                    fc += bft.Length

                    bt = bt.BaseType
                    ' Stops before Component, so fields declared on Component and its bases
                    ' are never visited.
                    If bt Is GetType(Component) Then
                        Exit While
                    End If
                End While

                ' With no fields counted, fc is 0 and this gives an empty array, so both loops
                ' below are skipped.
                ReDim fields(fc - 1)

                'extract all the member fields from each of the base class
                bt = t
                fc = 0
                ' Must walk the same chain with the same flags as the counting pass, or
                ' fields(fc) overruns the array sized there.
                While bt IsNot Nothing
                    Dim bft As System.Reflection.FieldInfo() = bt.GetFields(BindingFlags.Instance Or BindingFlags.Public _
                        Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                    Dim i1 As Integer
                    For i1 = 0 To bft.Length - 1
                        fields(fc) = bft(i1)
                        fc += 1
                    Next

                    bt = bt.BaseType
                    'break when we have reached Component class
                    If bt Is GetType(Component) Then
                        Exit While
                    End If

                End While
            Else
                'if the containing control is not a component control then
                'extract all the member fields
                fields = t.GetFields(BindingFlags.Instance Or BindingFlags.Public _
                                     Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)

            End If

            'this loop will suspend layout all the controls contained in current control
            'this prevents many resize events at run time
            Dim i As Integer
            For i = 0 To fields.Length - 1

                Dim fi As FieldInfo = fields(i)
                If fi.FieldType.IsClass Then
                    Dim value As Object = fi.GetValue(containerControl)

                    ' Is it a control? If so cast our value to control so
                    ' we can call suspend and resume layout methods.
                    If value IsNot Nothing AndAlso TypeOf value Is Control Then
                        Dim c As Control = CType(value, Control)
                        If c.Controls.Count > 0 Then
                            c.SuspendLayout()
                        End If

                    End If

                End If
            Next

            ' Now iterate through all members in our object.
            Dim rm As ComponentResourceManager = New ComponentResourceManager(t)
            ' ** Use reflection to get at our objects so we do not have to utilize a 
            ' ** (unnecessary) 'setup' method like VS.Net does...
            For i = 0 To fields.Length - 1

                Dim fi As FieldInfo = fields(i)

                ' Fields marked NonSerialized are never localized, though they were still
                ' suspended above.
                If fi.IsNotSerialized = False AndAlso fi.FieldType.IsClass Then

                    ' Get the field's value.
                    Dim value As Object = fi.GetValue(containerControl)
                    If value IsNot Nothing Then
                        ' Look up a string 'Name' property on the object.
                        Dim p As PropertyInfo = value.GetType().GetProperty("Name", GetType(String))

                        ' If we found the PropertyInfo object, try and get the 
                        ' 'Name' property value from our object...
                        Dim name As String = Nothing
                        If p IsNot Nothing Then
                            Try

                                ' Any exception from the Name getter is ignored, and the name
                                ' lookups below are tried instead.
                                name = DirectCast(p.GetValue(value, Nothing), String)

                            Catch

                            End Try

                        End If
                        If name Is Nothing OrElse name = "" Then
                            ' Check if the control name and variable is the same. This code 
                            ' catches the use of group boxes, panels, and other naming 
                            ' containers defined with the WithEvents.
                            For Each pi As PropertyInfo In t.GetProperties(BindingFlags.Instance Or BindingFlags.DeclaredOnly _
                                                                           Or BindingFlags.NonPublic Or BindingFlags.Public)

                                targetMethod = pi.GetGetMethod(True)
                                If Not targetMethod Is Nothing Then
                                    ' Matches only a parameterless property whose declared
                                    ' return type equals the value's exact runtime type. A
                                    ' property declared as a base type is skipped, and every
                                    ' matching getter is invoked.
                                    If targetMethod.ReturnType = value.GetType() Then
                                        If targetMethod.GetParameters().Length = 0 Then
                                            Dim ctlValue As Object = targetMethod.Invoke(containerControl, Nothing) 'ctlValue  has the object
                                            If ctlValue Is value Then
                                                name = pi.Name
                                                Exit For
                                            End If
                                        End If
                                    End If
                                End If

                            Next pi
                        End If

                        ' Falls back to the field name when neither the Name property nor a
                        ' matching property gives a non-empty name.
                        If name Is Nothing OrElse name = "" Then
                            ' We could not get the name
                            name = fi.Name
                        End If

                        If Not name Is Nothing AndAlso name <> "" Then

                            rm.ApplyResources(value, name)

                            ' ** Verify if the object is a IList type object and it is a 
                            ' ** Content object (items in collection dump into procedure).
                            ' ** We need to load these differently as they theme specific 
                            ' ** items.
                            Dim pdc As PropertyDescriptorCollection = TypeDescriptor.GetProperties(value)
                            For j As Integer = 0 To pdc.Count - 1
                                Dim pd As PropertyDescriptor = pdc(j)
                                If (pd.SerializationVisibility = DesignerSerializationVisibility.Content) Then

                                    ' Get the value of the property pointed to by the 
                                    ' property descriptor
                                    Dim pValue As Object = pd.GetValue(value)

                                    If TypeOf (pValue) Is IList Then

                                        ' Loop though the items in the IList type list
                                        For itemIndex As Integer = 0 To CType(pValue, IList).Count - 1

                                            ' Now, see if we have an item in the list of 
                                            ' resources with a key of the variable name 
                                            ' we are working with .IsContent
                                            Dim itemKey As String = name & "." & pd.Name

                                            If itemIndex > 0 Then
                                                itemKey &= itemIndex.ToString()
                                            End If
                                            If resources_ht.ContainsKey(itemKey) Then

                                                ' We found the item with this key - so reset the 
                                                ' item in the list with that of the one from the 
                                                ' resx
                                                Dim itm As Object = rm.GetObject(itemKey)
                                                Try
                                                    ' Assignment into a read-only or fixed list fails
                                                    ' here, and that item keeps its current value.
                                                    CType(pValue, IList).Item(itemIndex) = itm
                                                Catch

                                                End Try

                                            End If


                                        Next itemIndex
                                    End If

                                End If
                            Next j

                        End If

                    End If

                End If

            Next i

            'Apply resources to the container control itself
            ' The container's own entries are keyed with the "$this" prefix. A failure
            ' here is passed on; the nested controls keep what they were given above.
            rm.ApplyResources(containerControl, "$this")

            If resources_ht.ContainsKey("$this.AutoScaleDimensions") Then
                Dim autoScaleDimensions As Object = rm.GetObject("$this.AutoScaleDimensions")
                ' Applied only when the resource holds a Size, which is converted to SizeF.
                ' For example, Size(6, 13) becomes SizeF(6.0, 13.0). A value stored as SizeF
                ' is ignored here.
                If TypeOf autoScaleDimensions Is Size Then
                    CType(containerControl, ContainerControl).AutoScaleDimensions = New SizeF(CType(autoScaleDimensions, Size).Width, CType(autoScaleDimensions, Size).Height)
                End If
            End If

        Finally
            'this loop will call resumelayout for each control suspended earlier,
            'also when an exception stops the work above
            For i As Integer = fields.Length - 1 To 0 Step -1
                Dim fi As FieldInfo = fields(i)
                If fi.FieldType.IsClass Then
                    Dim value As Object = fi.GetValue(containerControl)

                    ' Is it a control? If so cast our value to control so
                    ' we can call suspend and resume layout methods.
                    If value IsNot Nothing AndAlso TypeOf value Is Control Then
                        Dim c As Control = CType(value, Control)
                        If c.Controls.Count > 0 Then
                            ' Resumes without layout, then forces a single layout pass per
                            ' container.
                            c.ResumeLayout(False)
                            c.PerformLayout()
                        End If

                    End If

                End If

            Next

            ' Runs on the early Returns above too, so the container's SuspendLayout is always
            ' paired once the Try is entered.
            If TypeOf containerControl Is Control Then CType(containerControl, Control).ResumeLayout(False)
        End Try
    End Sub

End Class
