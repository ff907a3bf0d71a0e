Imports System.Drawing
Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

' Each class below with a .resx of its own name gets it embedded as ResourceLoading.Tests.Name.resources.

Public Class TestForm
    Inherits Form

    ''' <summary>
    ''' Both controls get explicit Names, so the test form's resource entries can be found by
    ''' control name, as the main form's are.
    ''' </summary>
    Friend Label1 As New Label With {.Name = "Label1"}
    Friend ComboBox1 As New ComboBox With {.Name = "ComboBox1"}

    Public Sub New()
        ComboBox1.Items.AddRange(New Object() {"a", "b"})
        Controls.AddRange(New Control() {Label1, ComboBox1})
    End Sub
End Class

''' <summary>
''' RulesForm has no resource file of its own shown here; the test expects one named after it that
''' carries an entry for each matching rule.
''' </summary>
<Serializable>
Public Class RulesForm
    Inherits Form

    ''' <summary>
    ''' The Name "Named" differs from the field name, and the test expects its text to come by that
    ''' Name.
    ''' </summary>
    Friend ByItsName As New Label With {.Name = "Named"}
    ''' <summary>
    ''' WithEvents turns Button1 into a property over a hidden field, which the test expects to be
    ''' matched through the property name.
    ''' </summary>
    Friend WithEvents Button1 As New Button
    ''' <summary>
    ''' With no Name set, only the field name "ByField" is left to match on.
    ''' </summary>
    Friend ByField As New Label
    ''' <summary>
    ''' The test expects this field to keep its empty text, so NonSerialized fields are skipped.
    ''' </summary>
    <NonSerialized> Friend Skipped As New Label
End Class

Public Class PlainHolder
    Friend Label1 As New Label With {.Name = "Label1"}
End Class

Public Class Unlocalized
    Inherits Form

    Friend Label1 As New Label With {.Name = "Label1", .Text = "kept"}
End Class

Public Class ControlResourceLoaderTests

    ''' <summary>
    ''' The saved culture is restored in Finally, so a failing action cannot leave the thread's
    ''' culture changed for later tests.
    ''' </summary>
    Private Shared Sub UnderCulture(name As String, action As Action)
        Dim saved As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo(name)
        Try
            action()
        Finally
            Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub LoadResourcesLocalizesAForm()
        Using f As New TestForm
            ' The empty name is the invariant culture, so only the base resource file applies.
            UnderCulture("", Sub() ControlResourceLoader.load_resources(f))

            Assert.Equal("Hello", f.Label1.Text)
            Assert.Equal(New Point(12, 34), f.Label1.Location)
            ' The two items set in the constructor are expected to be replaced by the resource
            ' list.
            Assert.Equal(New Object() {"First", "Second"}, f.ComboBox1.Items.Cast(Of Object)().ToArray())
            Assert.Equal("Localized", f.Text)
            Assert.Equal(New SizeF(7, 15), f.AutoScaleDimensions)
        End Using
    End Sub

    <Fact>
    Public Sub FieldIsMatchedByNameThenWithEventsPropertyThenFieldNameAndNonSerializedIsSkipped()
        Using f As New RulesForm
            UnderCulture("", Sub() ControlResourceLoader.load_resources(f))

            Assert.Equal("by name", f.ByItsName.Text)
            Assert.Equal("by property", f.Button1.Text)
            Assert.Equal("by field", f.ByField.Text)
            Assert.Equal("", f.Skipped.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PlainObjectGetsItsOwnFields()
        ' PlainHolder is not a Control, so its own fields are the only place to look.
        Dim holder As New PlainHolder
        UnderCulture("", Sub() ControlResourceLoader.load_resources(holder))

        Assert.Equal("plain", holder.Label1.Text)
    End Sub

    <Fact>
    Public Sub FileOfTheFullCultureNameIsTakenBeforeTheNeutralOne()
        ' PlainHolder.de-DE.resx is empty, so under de-DE nothing is applied.
        Dim holder As New PlainHolder
        UnderCulture("de-DE", Sub() ControlResourceLoader.load_resources(holder))

        Assert.Equal("", holder.Label1.Text)
    End Sub

    <Fact>
    Public Sub TypeWithoutEmbeddedResourcesStaysAsItWas()
        Using f As New Unlocalized
            ' With no embedded resources the thread's culture plays no part, so it is left as it
            ' is.
            ControlResourceLoader.load_resources(f)

            Assert.Equal("kept", f.Label1.Text)
        End Using
    End Sub

End Class
