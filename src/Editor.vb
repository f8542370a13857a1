' Exposes string entries of the embedded resource set named ROMEditor.Editor as shared read-only
' properties, each returning the entry whose key is spelled exactly like the property's name.
' Every property in the Const Arrays region goes through the ResourceManager property, which
' builds one ResourceManager for this assembly on first use and caches it in resourceMan, so no
' setup call is needed before reading a value. Each lookup passes resourceCulture, which the
' Culture property reads and writes; because both fields are Shared, a culture assigned there
' affects every later lookup in the process. The numbered families Attr_, EggGroup_,
' Identity_CName_ and Identity_Descript_ differ only in the key suffix, so code that picks an
' entry by number has to map the number to the key itself.
<Global.System.Diagnostics.DebuggerNonUserCode(), _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0")> _
Partial Friend Class Editor

    ''' <summary>
    ''' Holds the single cached manager and stays Nothing until the ResourceManager property is
    ''' first read. Being Shared, one instance serves every property and every caller, and nothing
    ''' here ever resets it, so it lives for the rest of the process.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' The constructor is empty because every member of the class is Shared and an instance would
    ''' carry no state. Friend limits creation to this assembly, and callers reach the strings
    ''' through the class name rather than through an object.
    ''' </summary>
    Friend Sub New()
    End Sub

    ''' <summary>
    ''' EditorBrowsable Advanced only hides this member from completion lists under default editor
    ''' settings. It stays callable, and it is the supported way to reach keys that have no property
    ''' of their own.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' ReferenceEquals compares the reference itself with Nothing, so no overloaded
            ' equality operator on the type can affect the test. Only the first read finds Nothing
            ' and builds the manager; every later read skips the block.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name must match the manifest name of the embedded .resources data,
                ' which is the root namespace plus the resource file name. A mismatch does not
                ' fail here, because the constructor loads nothing. It surfaces on the first
                ' GetString call as a MissingManifestResourceException. Passing this class's
                ' assembly decides which assembly's manifest is searched for the neutral
                ' resources.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ROMEditor.Editor", GetType(Editor).Assembly)
                ' The new manager is built in a local and only then stored, so the field holds
                ' either Nothing or a fully constructed manager, never a partly set-up one.
                resourceMan = temp
            End If
            ' Returning the cached instance matters because a ResourceManager keeps the resource
            ' sets it has loaded for each culture, so later lookups reuse the data already read
            ' instead of loading it again.
            Return resourceMan
        End Get
    End Property

    ''' <summary>
    ''' Culture lets code force the language used by every property in this class, independent of
    ''' the culture of the calling thread. It is a plain shared field behind a property, so it is
    ''' not kept per thread.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Returns Nothing until something assigns a culture. Passing Nothing to GetString
            ' makes the manager use the current UI culture of the calling thread, so before any
            ' assignment each thread may see strings in its own language.
            Return resourceCulture
        End Get
        Set(value As Global.System.Globalization.CultureInfo)
            ' The value is stored without any check. A culture with no matching satellite
            ' resources still works, because the manager falls back along the parent chain: for
            ' example fr-CA tries fr-CA, then fr, then the neutral resources embedded in this
            ' assembly. Assigning Nothing returns to the thread's UI culture.
            resourceCulture = value
        End Set
    End Property

#Region "Const Arrays"
    ''' <summary>
    ''' Looks the key up on every read and does not keep the string, so a read after Culture changes
    ''' can return a different language. GetString returns Nothing when the key exists in no culture
    ''' along the fallback chain, and it throws InvalidOperationException if the stored resource is
    ''' not a string, so callers that format or measure the result must be ready for Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_0() As String
        Get
            Return ResourceManager.GetString("Attr_0", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The key literal, not the property name, drives the lookup. Renaming the property alone still
    ''' finds the entry, but renaming the entry in the resources requires the same change to this
    ''' literal, because the default lookup is case-sensitive and an unmatched key yields Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_1() As String
        Get
            Return ResourceManager.GetString("Attr_1", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Members are ordered by ordinal string comparison of their names, not by number. At the sixth
    ''' character, Attr_10 has '1' where Attr_2 has '2', and '1' sorts first, so Attr_10 through
    ''' Attr_17 sit between Attr_1 and Attr_2. Lookup is by key, so this order never changes a
    ''' result.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_10() As String
        Get
            Return ResourceManager.GetString("Attr_10", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' A caller that needs an entry by number can pass "Attr_" &amp; n to ResourceManager.GetString
    ''' together with Culture and get the same string this family of properties returns. For n = 11
    ''' the built key is "Attr_11", identical to the literal used here.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_11() As String
        Get
            Return ResourceManager.GetString("Attr_11", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Each read does a fresh lookup in the manager's resource sets. Code that reads the same
    ''' property many times in a loop can read it once into a local and get the same text, as long
    ''' as Culture is not changed in between.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_12() As String
        Get
            Return ResourceManager.GetString("Attr_12", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Passing resourceCulture directly rather than the Culture property gives the same value,
    ''' because the Culture getter only returns that field.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_13() As String
        Get
            Return ResourceManager.GetString("Attr_13", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' There is no setter. The text comes only from the embedded resources, so changing what the
    ''' editor shows for this key means changing the resource entry, not assigning to the property.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_14() As String
        Get
            Return ResourceManager.GetString("Attr_14", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The result depends on the culture at the moment of the read. If another part of the program
    ''' assigns Culture between two reads, for example between Attr_14 and Attr_15, the two strings
    ''' can come from different languages.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_15() As String
        Get
            Return ResourceManager.GetString("Attr_15", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' When a satellite assembly for the chosen culture lacks this key but the neutral resources
    ''' contain it, the manager returns the neutral text instead of Nothing, so a partly translated
    ''' resource file still yields a value for every neutral key.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_16() As String
        Get
            Return ResourceManager.GetString("Attr_16", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Attr_17 holds the highest suffix of this family, and only its name sorts before Attr_2. The
    ''' numbers 0 through 9 plus 10 through 17 give eighteen Attr_ keys in total.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_17() As String
        Get
            Return ResourceManager.GetString("Attr_17", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Attr_2 follows Attr_17 because at the sixth character '2' sorts after '1'. Any code that
    ''' lists these members in order, for example through reflection, sees them in this name order,
    ''' not in numeric order.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_2() As String
        Get
            Return ResourceManager.GetString("Attr_2", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' A Nothing result here and a missing manifest behave differently: Nothing means the manifest
    ''' was found but lacks the key, while a missing or misnamed manifest throws on this call, which
    ''' points to the base name used when the manager was built.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_3() As String
        Get
            Return ResourceManager.GetString("Attr_3", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Getters in this family share no state except the cached manager and the culture field, so
    ''' they can be read in any order and any number of times without setup beyond what the
    ''' ResourceManager property does on its own.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_4() As String
        Get
            Return ResourceManager.GetString("Attr_4", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' If the value contains format placeholders, it is still returned raw; nothing here formats or
    ''' trims it, so callers get exactly the stored text, including any leading or trailing white
    ''' space.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_5() As String
        Get
            Return ResourceManager.GetString("Attr_5", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The Friend modifier keeps the property visible only inside this assembly, matching the class
    ''' itself, so code in another assembly cannot read these strings through this wrapper.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_6() As String
        Get
            Return ResourceManager.GetString("Attr_6", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Because the default lookup is case-sensitive, an entry stored as attr_7 would not match this
    ''' key and the property would return Nothing, even though the names differ only by case.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_7() As String
        Get
            Return ResourceManager.GetString("Attr_7", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The Assembly passed to the manager decides where the neutral text comes from. Satellite
    ''' assemblies for other cultures are found beside it by culture folder name, so deploying a
    ''' language means shipping the matching satellite rather than changing this code.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_8() As String
        Get
            Return ResourceManager.GetString("Attr_8", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Attr_9 sorts last in the family, after Attr_8, because no two-digit Attr_ key starts with 9.
    ''' With it the Attr_ family covers every suffix from 0 to 17 with no gap.
    ''' </summary>
    Friend Shared ReadOnly Property Attr_9() As String
        Get
            Return ResourceManager.GetString("Attr_9", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The EggGroup_ family starts here and follows the same pattern as Attr_: one literal key per
    ''' property, looked up through the shared manager and culture.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_0() As String
        Get
            Return ResourceManager.GetString("EggGroup_0", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' EggGroup_1 is followed by EggGroup_10 through EggGroup_15 for the same ordinal reason as the
    ''' Attr_ keys, so a maintainer looking for a number must search by name rather than by position
    ''' in the file.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_1() As String
        Get
            Return ResourceManager.GetString("EggGroup_1", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Building the key for an index works the same way here: for n = 10, "EggGroup_" &amp; n gives
    ''' "EggGroup_10", the literal this property uses.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_10() As String
        Get
            Return ResourceManager.GetString("EggGroup_10", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_11() As String
        Get
            Return ResourceManager.GetString("EggGroup_11", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' As with every property in this region, a Nothing result here means the key is missing from
    ''' all cultures on the fallback chain, not that the value is an empty string; those two cases
    ''' need different handling by callers.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_12() As String
        Get
            Return ResourceManager.GetString("EggGroup_12", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_13() As String
        Get
            Return ResourceManager.GetString("EggGroup_13", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_14() As String
        Get
            Return ResourceManager.GetString("EggGroup_14", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' EggGroup_15 carries the highest suffix of the family. The suffixes 0 through 15 give sixteen
    ''' EggGroup_ keys, two fewer than the Attr_ family.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_15() As String
        Get
            Return ResourceManager.GetString("EggGroup_15", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' EggGroup_2 follows EggGroup_15 because at the tenth character '2' sorts after '1'.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_2() As String
        Get
            Return ResourceManager.GetString("EggGroup_2", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_3() As String
        Get
            Return ResourceManager.GetString("EggGroup_3", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_4() As String
        Get
            Return ResourceManager.GetString("EggGroup_4", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Changing Culture does not rebuild the manager; the same cached instance loads and keeps a
    ''' separate resource set for each culture it is asked for, so switching back and forth between
    ''' languages does not reload data it has already read.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_5() As String
        Get
            Return ResourceManager.GetString("EggGroup_5", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_6() As String
        Get
            Return ResourceManager.GetString("EggGroup_6", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_7() As String
        Get
            Return ResourceManager.GetString("EggGroup_7", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property EggGroup_8() As String
        Get
            Return ResourceManager.GetString("EggGroup_8", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' EggGroup_9 closes the family. No property in this family takes a parameter, so an invalid
    ''' number cannot reach the manager through this family; only a key built by hand can ask for a
    ''' suffix such as 16.
    ''' </summary>
    Friend Shared ReadOnly Property EggGroup_9() As String
        Get
            Return ResourceManager.GetString("EggGroup_9", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The Identity_CName_ family starts here and runs from suffix 0 to 123, the largest of the
    ''' shown families, again one literal key per property.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_0() As String
        Get
            Return ResourceManager.GetString("Identity_CName_0", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_1() As String
        Get
            Return ResourceManager.GetString("Identity_CName_1", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_10 sorts right after Identity_CName_1 and before the three-digit keys that
    ''' begin with 10.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_10() As String
        Get
            Return ResourceManager.GetString("Identity_CName_10", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Three-digit keys sort inside the two-digit ones. Comparing Identity_CName_100 with
    ''' Identity_CName_11, both have '1' as the first digit, and at the next character '0' sorts
    ''' before '1', so 100 through 109 come before 11.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_100() As String
        Get
            Return ResourceManager.GetString("Identity_CName_100", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_101() As String
        Get
            Return ResourceManager.GetString("Identity_CName_101", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_102() As String
        Get
            Return ResourceManager.GetString("Identity_CName_102", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_103() As String
        Get
            Return ResourceManager.GetString("Identity_CName_103", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_104() As String
        Get
            Return ResourceManager.GetString("Identity_CName_104", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_105() As String
        Get
            Return ResourceManager.GetString("Identity_CName_105", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_106() As String
        Get
            Return ResourceManager.GetString("Identity_CName_106", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_107() As String
        Get
            Return ResourceManager.GetString("Identity_CName_107", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_108() As String
        Get
            Return ResourceManager.GetString("Identity_CName_108", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_109() As String
        Get
            Return ResourceManager.GetString("Identity_CName_109", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_11 follows Identity_CName_109, and 110 through 119 follow it in turn, by the
    ''' same character-by-character comparison of the digits.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_11() As String
        Get
            Return ResourceManager.GetString("Identity_CName_11", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_110() As String
        Get
            Return ResourceManager.GetString("Identity_CName_110", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_111() As String
        Get
            Return ResourceManager.GetString("Identity_CName_111", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_112() As String
        Get
            Return ResourceManager.GetString("Identity_CName_112", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_113() As String
        Get
            Return ResourceManager.GetString("Identity_CName_113", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_114() As String
        Get
            Return ResourceManager.GetString("Identity_CName_114", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_115() As String
        Get
            Return ResourceManager.GetString("Identity_CName_115", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_116() As String
        Get
            Return ResourceManager.GetString("Identity_CName_116", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_117() As String
        Get
            Return ResourceManager.GetString("Identity_CName_117", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_118() As String
        Get
            Return ResourceManager.GetString("Identity_CName_118", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_119() As String
        Get
            Return ResourceManager.GetString("Identity_CName_119", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_12 precedes Identity_CName_120 because the shorter key is a prefix of the
    ''' longer one, and a prefix sorts first in an ordinal comparison.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_12() As String
        Get
            Return ResourceManager.GetString("Identity_CName_12", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_120() As String
        Get
            Return ResourceManager.GetString("Identity_CName_120", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_121() As String
        Get
            Return ResourceManager.GetString("Identity_CName_121", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_122() As String
        Get
            Return ResourceManager.GetString("Identity_CName_122", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_123 carries the highest suffix of the family, so a key built as
    ''' "Identity_CName_" &amp; n for n from 0 to 123 always matches a property here.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_123() As String
        Get
            Return ResourceManager.GetString("Identity_CName_123", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_13 follows Identity_CName_123 because no three-digit key in the family starts
    ''' with 13.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_13() As String
        Get
            Return ResourceManager.GetString("Identity_CName_13", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_14() As String
        Get
            Return ResourceManager.GetString("Identity_CName_14", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_15() As String
        Get
            Return ResourceManager.GetString("Identity_CName_15", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_16() As String
        Get
            Return ResourceManager.GetString("Identity_CName_16", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_17() As String
        Get
            Return ResourceManager.GetString("Identity_CName_17", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_18() As String
        Get
            Return ResourceManager.GetString("Identity_CName_18", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_19() As String
        Get
            Return ResourceManager.GetString("Identity_CName_19", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_2 follows Identity_CName_19: at the first digit '2' sorts after '1', so every
    ''' key whose suffix begins with 1 comes first.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_2() As String
        Get
            Return ResourceManager.GetString("Identity_CName_2", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_20() As String
        Get
            Return ResourceManager.GetString("Identity_CName_20", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_21() As String
        Get
            Return ResourceManager.GetString("Identity_CName_21", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_22() As String
        Get
            Return ResourceManager.GetString("Identity_CName_22", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_23() As String
        Get
            Return ResourceManager.GetString("Identity_CName_23", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_24() As String
        Get
            Return ResourceManager.GetString("Identity_CName_24", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_25() As String
        Get
            Return ResourceManager.GetString("Identity_CName_25", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_26() As String
        Get
            Return ResourceManager.GetString("Identity_CName_26", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_27() As String
        Get
            Return ResourceManager.GetString("Identity_CName_27", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_28() As String
        Get
            Return ResourceManager.GetString("Identity_CName_28", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_29() As String
        Get
            Return ResourceManager.GetString("Identity_CName_29", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' From here the single-digit key for each leading digit is followed by its ten two-digit keys,
    ''' for example 3 then 30 through 39, since the family has no three-digit key above 123.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_3() As String
        Get
            Return ResourceManager.GetString("Identity_CName_3", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_30() As String
        Get
            Return ResourceManager.GetString("Identity_CName_30", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_31() As String
        Get
            Return ResourceManager.GetString("Identity_CName_31", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_32() As String
        Get
            Return ResourceManager.GetString("Identity_CName_32", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_33() As String
        Get
            Return ResourceManager.GetString("Identity_CName_33", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_34() As String
        Get
            Return ResourceManager.GetString("Identity_CName_34", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_35() As String
        Get
            Return ResourceManager.GetString("Identity_CName_35", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_36() As String
        Get
            Return ResourceManager.GetString("Identity_CName_36", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_37() As String
        Get
            Return ResourceManager.GetString("Identity_CName_37", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_38() As String
        Get
            Return ResourceManager.GetString("Identity_CName_38", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_39() As String
        Get
            Return ResourceManager.GetString("Identity_CName_39", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_4() As String
        Get
            Return ResourceManager.GetString("Identity_CName_4", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_40() As String
        Get
            Return ResourceManager.GetString("Identity_CName_40", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_41() As String
        Get
            Return ResourceManager.GetString("Identity_CName_41", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_42() As String
        Get
            Return ResourceManager.GetString("Identity_CName_42", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_43() As String
        Get
            Return ResourceManager.GetString("Identity_CName_43", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_44() As String
        Get
            Return ResourceManager.GetString("Identity_CName_44", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_45() As String
        Get
            Return ResourceManager.GetString("Identity_CName_45", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_46() As String
        Get
            Return ResourceManager.GetString("Identity_CName_46", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_47() As String
        Get
            Return ResourceManager.GetString("Identity_CName_47", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_48() As String
        Get
            Return ResourceManager.GetString("Identity_CName_48", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_49() As String
        Get
            Return ResourceManager.GetString("Identity_CName_49", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_5() As String
        Get
            Return ResourceManager.GetString("Identity_CName_5", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Like the rest of the family, this getter relies only on the shared manager, so the first
    ''' property a program reads, whichever it is, triggers the construction of the manager; the
    ''' rest reuse it.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_50() As String
        Get
            Return ResourceManager.GetString("Identity_CName_50", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_51() As String
        Get
            Return ResourceManager.GetString("Identity_CName_51", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_52() As String
        Get
            Return ResourceManager.GetString("Identity_CName_52", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_53() As String
        Get
            Return ResourceManager.GetString("Identity_CName_53", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_54() As String
        Get
            Return ResourceManager.GetString("Identity_CName_54", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_55() As String
        Get
            Return ResourceManager.GetString("Identity_CName_55", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_56() As String
        Get
            Return ResourceManager.GetString("Identity_CName_56", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_57() As String
        Get
            Return ResourceManager.GetString("Identity_CName_57", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_58() As String
        Get
            Return ResourceManager.GetString("Identity_CName_58", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_59() As String
        Get
            Return ResourceManager.GetString("Identity_CName_59", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_6() As String
        Get
            Return ResourceManager.GetString("Identity_CName_6", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_60() As String
        Get
            Return ResourceManager.GetString("Identity_CName_60", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_61() As String
        Get
            Return ResourceManager.GetString("Identity_CName_61", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_62() As String
        Get
            Return ResourceManager.GetString("Identity_CName_62", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_63() As String
        Get
            Return ResourceManager.GetString("Identity_CName_63", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_64() As String
        Get
            Return ResourceManager.GetString("Identity_CName_64", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_65() As String
        Get
            Return ResourceManager.GetString("Identity_CName_65", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_66() As String
        Get
            Return ResourceManager.GetString("Identity_CName_66", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_67() As String
        Get
            Return ResourceManager.GetString("Identity_CName_67", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_68() As String
        Get
            Return ResourceManager.GetString("Identity_CName_68", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_69() As String
        Get
            Return ResourceManager.GetString("Identity_CName_69", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_7() As String
        Get
            Return ResourceManager.GetString("Identity_CName_7", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' A caller that binds these strings to a list by index gets the right text only if it maps
    ''' index n to key n; iterating the members in file order would give 0, 1, 10, 100 and so on
    ''' instead of 0, 1, 2.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_70() As String
        Get
            Return ResourceManager.GetString("Identity_CName_70", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_71() As String
        Get
            Return ResourceManager.GetString("Identity_CName_71", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_72() As String
        Get
            Return ResourceManager.GetString("Identity_CName_72", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_73() As String
        Get
            Return ResourceManager.GetString("Identity_CName_73", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_74() As String
        Get
            Return ResourceManager.GetString("Identity_CName_74", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_75() As String
        Get
            Return ResourceManager.GetString("Identity_CName_75", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_76() As String
        Get
            Return ResourceManager.GetString("Identity_CName_76", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_77() As String
        Get
            Return ResourceManager.GetString("Identity_CName_77", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_78() As String
        Get
            Return ResourceManager.GetString("Identity_CName_78", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_79() As String
        Get
            Return ResourceManager.GetString("Identity_CName_79", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_8() As String
        Get
            Return ResourceManager.GetString("Identity_CName_8", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_80() As String
        Get
            Return ResourceManager.GetString("Identity_CName_80", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_81() As String
        Get
            Return ResourceManager.GetString("Identity_CName_81", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_82() As String
        Get
            Return ResourceManager.GetString("Identity_CName_82", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_83() As String
        Get
            Return ResourceManager.GetString("Identity_CName_83", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_84() As String
        Get
            Return ResourceManager.GetString("Identity_CName_84", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_85() As String
        Get
            Return ResourceManager.GetString("Identity_CName_85", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_86() As String
        Get
            Return ResourceManager.GetString("Identity_CName_86", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_87() As String
        Get
            Return ResourceManager.GetString("Identity_CName_87", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_88() As String
        Get
            Return ResourceManager.GetString("Identity_CName_88", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_89() As String
        Get
            Return ResourceManager.GetString("Identity_CName_89", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_9 opens the last group of this family, followed by 90 through 99.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_9() As String
        Get
            Return ResourceManager.GetString("Identity_CName_9", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_90() As String
        Get
            Return ResourceManager.GetString("Identity_CName_90", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_91() As String
        Get
            Return ResourceManager.GetString("Identity_CName_91", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_92() As String
        Get
            Return ResourceManager.GetString("Identity_CName_92", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_93() As String
        Get
            Return ResourceManager.GetString("Identity_CName_93", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_94() As String
        Get
            Return ResourceManager.GetString("Identity_CName_94", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_95() As String
        Get
            Return ResourceManager.GetString("Identity_CName_95", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_96() As String
        Get
            Return ResourceManager.GetString("Identity_CName_96", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_97() As String
        Get
            Return ResourceManager.GetString("Identity_CName_97", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_CName_98() As String
        Get
            Return ResourceManager.GetString("Identity_CName_98", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_CName_99 is the last member of this family in name order, although its suffix is
    ''' not the highest.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_CName_99() As String
        Get
            Return ResourceManager.GetString("Identity_CName_99", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' The Identity_Descript_ family uses the same suffix scheme and the same ordering as
    ''' Identity_CName_. Nothing in this code links Identity_Descript_n to Identity_CName_n beyond
    ''' the shared number; each is a separate key looked up on its own.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_0() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_0", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_1() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_1", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_10() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_10", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' As in the Identity_CName_ family, Identity_Descript_100 through 109 sit between
    ''' Identity_Descript_10 and Identity_Descript_11 because of the digit-by-digit name comparison.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_100() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_100", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_101() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_101", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_102() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_102", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_103() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_103", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_104() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_104", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_105() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_105", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_106() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_106", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_107() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_107", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_108() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_108", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_109() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_109", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_11() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_11", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_110() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_110", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_111() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_111", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_112() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_112", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_113() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_113", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_114() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_114", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_115() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_115", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_116() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_116", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_117() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_117", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_118() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_118", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_119() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_119", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_12() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_12", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_120() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_120", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_121() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_121", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_122() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_122", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_Descript_123 carries the highest suffix of this family, matching the highest
    ''' Identity_CName_ suffix.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_123() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_123", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_13() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_13", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_14() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_14", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_15() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_15", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_16() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_16", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_17() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_17", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_18() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_18", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_19() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_19", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_Descript_2 follows Identity_Descript_19 by the same ordinal rule, after every key
    ''' whose suffix begins with 1.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_2() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_2", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_20() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_20", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_21() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_21", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_22() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_22", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_23() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_23", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_24() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_24", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_25() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_25", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_26() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_26", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_27() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_27", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_28() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_28", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_29() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_29", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_3() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_3", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_30() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_30", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_31() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_31", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_32() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_32", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_33() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_33", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_34() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_34", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_35() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_35", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_36() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_36", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_37() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_37", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_38() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_38", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_39() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_39", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_Descript_4 is followed by 40 through 49 before Identity_Descript_5, keeping the
    ''' single-digit-then-two-digit pattern of the family.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_4() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_4", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_40() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_40", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_41() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_41", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_42() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_42", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_43() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_43", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_44() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_44", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_45() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_45", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_46() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_46", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_47() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_47", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_48() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_48", resourceCulture)
        End Get
    End Property
    Friend Shared ReadOnly Property Identity_Descript_49() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_49", resourceCulture)
        End Get
    End Property
    ''' <summary>
    ''' Identity_Descript_5 is the last member of the region. Like every property above it, it
    ''' returns whatever the current culture's fallback chain yields for its key, or Nothing when no
    ''' culture on that chain has the key.
    ''' </summary>
    Friend Shared ReadOnly Property Identity_Descript_5() As String
        Get
            Return ResourceManager.GetString("Identity_Descript_5", resourceCulture)
        End Get
    End Property
#End Region
End Class
