Namespace My.Resources
    
    '''<summary>
    '''  Trieda prostriedkov silných na typ pre vyhľadávanie položiek lokalizovaných reťazcov atď.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResSLOVENSKO
        
        ''' <summary>
        ''' This holds the one ResourceManager for the class. It stays Nothing until the
        ''' ResourceManager property is first read, so no resources are touched before the first
        ''' picture is requested.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        ''' <summary>
        ''' This is the culture used by every lookup in this class. While it is Nothing, each
        ''' GetObject call resolves against the CurrentUICulture of the calling thread. Two threads
        ''' with different UI cultures can then receive different pictures from the same property.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        ''' <summary>
        ''' This attribute stops code analysis from reporting the constructor as never called. Every
        ''' member of the class is Shared, so no instance is needed to reach any picture.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            ' The base call only runs Object's constructor; every member is Shared, so an instance
            ' made here holds nothing that any property reads.
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The test and the assignment below run without a lock. Two threads arriving
                ' together can each build a manager, and the later assignment replaces the earlier
                ' one. Both managers read the same embedded resources, so either one serves the
                ' same pictures.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded .resources name, formed from the root
                    ' namespace and the file name joined by a dot, here "BBMaps4" and
                    ' "ResSLOVENSKO". The constructor does not check that such resources exist. A
                    ' mismatch shows up only at the first GetObject call, as a
                    ' MissingManifestResourceException. Resources for other cultures are looked up
                    ' in satellite assemblies belonging to the assembly of this class.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BBMaps4.ResSLOVENSKO", GetType(ResSLOVENSKO).Assembly)
                    ' The manager is built in a local and assigned once, so resourceMan goes
                    ' straight from Nothing to a finished instance. Other readers never see a
                    ' partly built manager.
                    resourceMan = temp
                End If
                ' No code in this class clears resourceMan, so every read after the first skips
                ' construction and reuses the stored manager.
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Prepíše vlastnosť CurrentUICulture aktuálneho vlákna pre všetky
        '''  vyhľadávania prostriedkov pomocou tejto triedy prostriedkov silných na typ.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                ' Nothing is returned until a caller assigns a culture. Here Nothing means "follow
                ' the thread's CurrentUICulture", not the invariant culture.
                Return resourceCulture
            End Get
            Set
                ' The value is shared by all threads and applies to every lookup made afterwards.
                ' Bitmaps that were already returned are not replaced. A caller that wants
                ' pictures in the new culture has to read the properties again. Assigning Nothing
                ' goes back to following each thread's CurrentUICulture.
                resourceCulture = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each bitmap property looks up the key that has exactly its own name. Every three-letter
        ''' prefix in this class appears with the same three suffixes, _C, _R and _V, always in that
        ''' order. A new prefix should get all three, so the set stays uniform for code that picks a
        ''' variant by suffix.
        ''' </summary>
        Friend Shared ReadOnly Property BAA_C() As System.Drawing.Bitmap
            Get
                ' The field resourceCulture is read again on every call. Changing Culture between
                ' two reads of the same property can therefore yield different pictures. Keys are
                ' matched case-sensitively, because IgnoreCase keeps its default of False. If the
                ' chosen culture has no entry for this key, the lookup falls back to the parent
                ' cultures and then to the neutral resources. If the key is found nowhere,
                ' GetObject returns Nothing instead of throwing, as long as the neutral resources
                ' themselves can be located.
                Dim obj As Object = ResourceManager.GetObject("BAA_C", resourceCulture)
                ' CType applied to Nothing gives Nothing, so a missing key reaches the caller as
                ' Nothing and fails only where the picture is used. An entry stored under this key
                ' with a type other than Bitmap raises an InvalidCastException on this line.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAA_R reuses the manager already stored in resourceMan when BAA_C was read first, so no
        ''' second construction happens for it.
        ''' </summary>
        Friend Shared ReadOnly Property BAA_R() As System.Drawing.Bitmap
            Get
                ' This key differs from its neighbours only in the last letter. A string left as
                ' "BAA_C" after copying would compile and quietly return the _C picture from this
                ' property.
                Dim obj As Object = ResourceManager.GetObject("BAA_R", resourceCulture)
                ' With Culture still Nothing and a thread UI culture of sk-SK, "BAA_R" is searched
                ' in sk-SK, then in sk, then in the neutral resources.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAA_V completes the BAA triple and takes the same lookup path as its two siblings,
        ''' differing only in the key string it passes.
        ''' </summary>
        Friend Shared ReadOnly Property BAA_V() As System.Drawing.Bitmap
            Get
                ' The property name and the key string have to change together. Renaming only the
                ' property keeps the lookup working, but editing only the string makes this
                ' property return Nothing.
                Dim obj As Object = ResourceManager.GetObject("BAA_V", resourceCulture)
                ' No Try block surrounds the lookup, so a MissingManifestResourceException raised
                ' while reading "BAA_V" reaches the caller unchanged.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Friend keeps BAB_C out of the public surface of the assembly; code inside the assembly
        ''' reads it by class name.
        ''' </summary>
        Friend Shared ReadOnly Property BAB_C() As System.Drawing.Bitmap
            Get
                ' Keys compare with letter case here, so an entry saved as "bab_c" would not match
                ' "BAB_C" and the property would yield Nothing.
                Dim obj As Object = ResourceManager.GetObject("BAB_C", resourceCulture)
                ' This class keeps no field for the returned picture, so every read of BAB_C goes
                ' back to the ResourceManager for the object.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAB_R has no setter; the only way to change what it returns is to change the embedded
        ''' resource data under "BAB_R".
        ''' </summary>
        Friend Shared ReadOnly Property BAB_R() As System.Drawing.Bitmap
            Get
                ' Passing resourceCulture while it is Nothing is allowed; GetObject then takes the
                ' CurrentUICulture of the thread reading BAB_R.
                Dim obj As Object = ResourceManager.GetObject("BAB_R", resourceCulture)
                ' Bitmap derives from System.Drawing.Image, so this result can go wherever an
                ' Image is expected without a further cast.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' The keys "BAB_R" and "BAB_V" differ in one letter, so a slip between them returns a real
        ''' but wrong picture with no error.
        ''' </summary>
        Friend Shared ReadOnly Property BAB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' If BAC_C is the first property read in a run, that read is the one that creates and
        ''' stores the shared ResourceManager.
        ''' </summary>
        Friend Shared ReadOnly Property BAC_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to de-DE and "BAC_C" only in the neutral resources,
                ' de-DE and de both miss and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("BAC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAC_R is Shared, so callers reach it as ResSLOVENSKO.BAC_R without creating an instance
        ''' of the class.
        ''' </summary>
        Friend Shared ReadOnly Property BAC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' The members are sorted by key: the BAC triple ends with BAC_V, and the BAD triple
        ''' follows it alphabetically.
        ''' </summary>
        Friend Shared ReadOnly Property BAC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAD_C and BAC_C differ in one prefix letter, so a wrong prefix in the key string also
        ''' returns an existing picture silently.
        ''' </summary>
        Friend Shared ReadOnly Property BAD_C() As System.Drawing.Bitmap
            Get
                ' When a satellite for the sk culture holds "BAD_C", a thread with UI culture
                ' sk-SK and Culture left as Nothing gets that entry instead of the neutral one.
                Dim obj As Object = ResourceManager.GetObject("BAD_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' A Bitmap obtained from BAD_R before Culture is reassigned still shows the picture of the
        ''' earlier culture; only a new read picks up the change.
        ''' </summary>
        Friend Shared ReadOnly Property BAD_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAD_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' resourceCulture is read without a lock, so a Culture assignment made on another thread
        ''' during this read may or may not apply to "BAD_V".
        ''' </summary>
        Friend Shared ReadOnly Property BAD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAD_V", resourceCulture)
                ' A Nothing result here means that no culture in the fallback chain and no neutral
                ' entry holds "BAD_V"; test for it before drawing.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAE_C opens the BAE triple; like each bitmap property it passes resourceCulture, so one
        ''' Culture value governs all of them together.
        ''' </summary>
        Friend Shared ReadOnly Property BAE_C() As System.Drawing.Bitmap
            Get
                ' If the entry under "BAE_C" holds some other type, such as a string, the cast on
                ' the next line throws instead of returning it.
                Dim obj As Object = ResourceManager.GetObject("BAE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Friend and Shared together mean BAE_R is reached by class name from code inside this
        ''' assembly, with no instance.
        ''' </summary>
        Friend Shared ReadOnly Property BAE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAE_V and BAE_R share their prefix; only the final letter of the key picks which of the
        ''' three pictures is loaded.
        ''' </summary>
        Friend Shared ReadOnly Property BAE_V() As System.Drawing.Bitmap
            Get
                ' Setting Culture to sk makes "BAE_V" search the sk resources first and then the
                ' neutral ones, whatever the thread's UI culture is.
                Dim obj As Object = ResourceManager.GetObject("BAE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' The BAN triple follows BAE in the alphabetic order of the keys, and BAN_C is its first
        ''' member.
        ''' </summary>
        Friend Shared ReadOnly Property BAN_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAN_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Reading BAN_R goes through the ResourceManager property each time, which tests
        ''' resourceMan for Nothing before using it.
        ''' </summary>
        Friend Shared ReadOnly Property BAN_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAN_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAN_V returns whatever GetObject finds; no default picture is substituted when "BAN_V"
        ''' is absent.
        ''' </summary>
        Friend Shared ReadOnly Property BAN_V() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and a thread UI culture of en-US, "BAN_V" is tried in
                ' en-US, then in en, then in the neutral set.
                Dim obj As Object = ResourceManager.GetObject("BAN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAR_C is ReadOnly; assigning to it is a compile-time error, so no caller can swap the
        ''' picture it serves.
        ''' </summary>
        Friend Shared ReadOnly Property BAR_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BAR_R and BAN_R differ in one prefix letter, so a mistaken key returns another existing
        ''' picture without any warning.
        ''' </summary>
        Friend Shared ReadOnly Property BAR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' No code path in BAR_V catches exceptions, so a failure to locate the neutral resources
        ''' surfaces at the caller that read it.
        ''' </summary>
        Friend Shared ReadOnly Property BAR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BAR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BBY_C starts a prefix that differs from BAA through BAR in its second letter; its lookup
        ''' path is the same as theirs.
        ''' </summary>
        Friend Shared ReadOnly Property BBY_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to cs-CZ and "BBY_C" only in the neutral resources,
                ' the cs-CZ and cs tries miss and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("BBY_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BBY_R keeps no reference to its result; a second read makes a second GetObject call for
        ''' "BBY_R".
        ''' </summary>
        Friend Shared ReadOnly Property BBY_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBY_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Two threads reading BBY_V at once share resourceMan and resourceCulture, and neither
        ''' this property nor those fields takes a lock.
        ''' </summary>
        Friend Shared ReadOnly Property BBY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BBY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BRE_C is reached as ResSLOVENSKO.BRE_C; no instance is needed because the property is
        ''' Shared.
        ''' </summary>
        Friend Shared ReadOnly Property BRE_C() As System.Drawing.Bitmap
            Get
                ' The key "BRE_C" must match the stored name exactly, case included; an entry
                ' named "Bre_C" would leave this property returning Nothing.
                Dim obj As Object = ResourceManager.GetObject("BRE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BRE_R returns a Bitmap-typed result, so callers need no cast of their own before drawing
        ''' it.
        ''' </summary>
        Friend Shared ReadOnly Property BRE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BRE_V closes the BRE triple, whose three keys differ only in their last letter.
        ''' </summary>
        Friend Shared ReadOnly Property BRE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BRE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Only the string passed to GetObject selects the picture for BST_C; the property name
        ''' itself plays no part in the lookup.
        ''' </summary>
        Friend Shared ReadOnly Property BST_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BST_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' If BST_R is the first member touched in a run, its read also builds the shared manager
        ''' before looking up "BST_R".
        ''' </summary>
        Friend Shared ReadOnly Property BST_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BST_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Culture changes made after BST_V was read leave the returned Bitmap untouched; read
        ''' BST_V again to get the picture for the new culture.
        ''' </summary>
        Friend Shared ReadOnly Property BST_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BST_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BYT_C is Friend, so it is not part of the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property BYT_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk-SK and an sk-SK satellite that lacks "BYT_C", the lookup
                ' moves on to sk and then to the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("BYT_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BYT_R does not throw for a missing key alone; it yields Nothing when "BYT_R" is absent
        ''' but the neutral resources load.
        ''' </summary>
        Friend Shared ReadOnly Property BYT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BYT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' BYT_V ends the last B-prefixed triple; the C group begins with CAD right after it.
        ''' </summary>
        Friend Shared ReadOnly Property BYT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BYT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' CAD_C belongs to the only triple whose prefix starts with C; it shares the manager and
        ''' culture field with all other properties.
        ''' </summary>
        Friend Shared ReadOnly Property CAD_C() As System.Drawing.Bitmap
            Get
                ' An entry under "CAD_C" stored as an Icon, which does not derive from Bitmap,
                ' would fail the cast on the next line.
                Dim obj As Object = ResourceManager.GetObject("CAD_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' CAD_R has no setter; the resources embedded in the assembly decide its picture.
        ''' </summary>
        Friend Shared ReadOnly Property CAD_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CAD_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' CAD_V returns Nothing rather than throwing when only its own key is missing, so callers
        ''' that draw it should test first.
        ''' </summary>
        Friend Shared ReadOnly Property CAD_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CAD_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DET_C begins the D group; the DET, DKU and DST triples follow each other in key order.
        ''' </summary>
        Friend Shared ReadOnly Property DET_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and a thread UI culture of hu-HU, "DET_C" is tried in
                ' hu-HU, then in hu, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("DET_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DET_R goes through the ResourceManager property, so its first call in a run may
        ''' construct the manager before looking up "DET_R".
        ''' </summary>
        Friend Shared ReadOnly Property DET_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DET_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DET_V is reachable as ResSLOVENSKO.DET_V from code in the assembly, with no instance.
        ''' </summary>
        Friend Shared ReadOnly Property DET_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DET_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DKU_C passes the current value of resourceCulture, so a Culture set earlier in the run
        ''' applies to this read too.
        ''' </summary>
        Friend Shared ReadOnly Property DKU_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKU_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' The keys "DKU_R" and "DST_R" share only their first letter and suffix, so confusing the
        ''' prefixes yields a different but valid picture.
        ''' </summary>
        Friend Shared ReadOnly Property DKU_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKU_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' A Nothing from DKU_V comes straight from GetObject through CType; nothing in between
        ''' replaces it.
        ''' </summary>
        Friend Shared ReadOnly Property DKU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DKU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DST_C is ReadOnly and Shared, so there is one way to read it and none to set it.
        ''' </summary>
        Friend Shared ReadOnly Property DST_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to pl-PL and no pl satellite at all, "DST_C" resolves
                ' from the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("DST_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DST_R takes the same path as DST_C and DST_V; only its key differs.
        ''' </summary>
        Friend Shared ReadOnly Property DST_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DST_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' DST_V ends the D group; GAL_C opens the G group next.
        ''' </summary>
        Friend Shared ReadOnly Property DST_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DST_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' GAL_C and GEL_C differ only in the second prefix letter, so a slip between them returns
        ''' the other picture with no error.
        ''' </summary>
        Friend Shared ReadOnly Property GAL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GAL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' GAL_R is Friend and therefore not part of the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property GAL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GAL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' When "GAL_V" exists both in an sk satellite and in the neutral resources, a thread with
        ''' UI culture sk-SK and Culture Nothing receives the sk entry.
        ''' </summary>
        Friend Shared ReadOnly Property GAL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GAL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' GEL_C reads resourceCulture on each call; the result depends on the Culture value at
        ''' that moment, not at the first use of the class.
        ''' </summary>
        Friend Shared ReadOnly Property GEL_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GEL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' GEL_R, like every bitmap property here, has no cache of its own and relies on the
        ''' ResourceManager for each lookup.
        ''' </summary>
        Friend Shared ReadOnly Property GEL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GEL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' If the cast on the return line fails for "GEL_V", the InvalidCastException propagates,
        ''' because nothing here catches it.
        ''' </summary>
        Friend Shared ReadOnly Property GEL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GEL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HLO_C opens the H group, which has two triples, HLO and HUM.
        ''' </summary>
        Friend Shared ReadOnly Property HLO_C() As System.Drawing.Bitmap
            Get
                ' The lookup uses "HLO_C" exactly; a resource renamed to "HLO_c" would no longer
                ' be found by this string.
                Dim obj As Object = ResourceManager.GetObject("HLO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HLO_R is Shared and needs no instance; callers write ResSLOVENSKO.HLO_R.
        ''' </summary>
        Friend Shared ReadOnly Property HLO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HLO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HLO_V yields Nothing when "HLO_V" is in no searched culture and not in the neutral
        ''' resources.
        ''' </summary>
        Friend Shared ReadOnly Property HLO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HLO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HUM_C follows HLO_V in key order, and its triple ends with HUM_V.
        ''' </summary>
        Friend Shared ReadOnly Property HUM_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk and the thread UI culture en-US, "HUM_C" is searched in
                ' sk and in the neutral set, never in en-US.
                Dim obj As Object = ResourceManager.GetObject("HUM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HUM_R has no setter, so callers cannot replace through this class the picture it
        ''' returns.
        ''' </summary>
        Friend Shared ReadOnly Property HUM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HUM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' HUM_V passes through CType, so a Bitmap entry returns as it is and a missing one returns
        ''' as Nothing.
        ''' </summary>
        Friend Shared ReadOnly Property HUM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HUM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ILA_C belongs to the only triple starting with I; its lookup works the same as every
        ''' other bitmap property.
        ''' </summary>
        Friend Shared ReadOnly Property ILA_C() As System.Drawing.Bitmap
            Get
                ' If a caller sets Culture on one thread while another reads "ILA_C", the read may
                ' use either the old or the new culture.
                Dim obj As Object = ResourceManager.GetObject("ILA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ILA_R goes back to GetObject on every read, because this class stores no result.
        ''' </summary>
        Friend Shared ReadOnly Property ILA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ILA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' The key of ILA_V differs from that of ILA_R in one letter, so a typo between them
        ''' silently swaps the picture.
        ''' </summary>
        Friend Shared ReadOnly Property ILA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ILA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEA_C begins the K group, nine triples from KEA to KRU.
        ''' </summary>
        Friend Shared ReadOnly Property KEA_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing and thread UI culture de-AT, "KEA_C" is tried in
                ' de-AT, then in de, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("KEA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEA_R and KEB_R differ only in the third prefix letter, so a slip there returns the
        ''' neighbouring picture without error.
        ''' </summary>
        Friend Shared ReadOnly Property KEA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEA_V is Friend and Shared; code inside this assembly reads it by class name.
        ''' </summary>
        Friend Shared ReadOnly Property KEA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEB_C follows KEA_V; the KEA to KED prefixes run consecutively through the alphabet and
        ''' sit in that order.
        ''' </summary>
        Friend Shared ReadOnly Property KEB_C() As System.Drawing.Bitmap
            Get
                ' A stored entry named "keb_c" would not satisfy this case-sensitive lookup, and
                ' KEB_C would return Nothing.
                Dim obj As Object = ResourceManager.GetObject("KEB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEB_R reads through the ResourceManager property and may therefore be the read that
        ''' creates the manager.
        ''' </summary>
        Friend Shared ReadOnly Property KEB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEB_V offers no setter; changing its picture means changing the resources embedded in
        ''' the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property KEB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEC_C passes resourceCulture unchanged; a Culture of Nothing lets the thread's
        ''' CurrentUICulture decide.
        ''' </summary>
        Friend Shared ReadOnly Property KEC_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEC_R returns Nothing when "KEC_R" is missing everywhere; there is no fallback to the _C
        ''' or _V picture of the same prefix.
        ''' </summary>
        Friend Shared ReadOnly Property KEC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEC_V propagates any exception from GetObject, since no property here has a Try block.
        ''' </summary>
        Friend Shared ReadOnly Property KEC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KED_C and KEC_C differ only in the last prefix letter, a one-character difference that
        ''' is easy to miss when editing keys.
        ''' </summary>
        Friend Shared ReadOnly Property KED_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk-SK and "KED_C" present in the sk-SK satellite, that entry
                ' is returned before sk or the neutral resources are consulted.
                Dim obj As Object = ResourceManager.GetObject("KED_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KED_R keeps no copy of its result in this class; every read asks the manager again.
        ''' </summary>
        Friend Shared ReadOnly Property KED_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KED_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' A Bitmap read from KED_V keeps its picture after a later Culture change; read the
        ''' property again to follow the new culture.
        ''' </summary>
        Friend Shared ReadOnly Property KED_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KED_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEO_C comes after KED_V in key order, as the third prefix letter jumps from D to O.
        ''' </summary>
        Friend Shared ReadOnly Property KEO_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEO_R is ReadOnly, so assignments to it do not compile.
        ''' </summary>
        Friend Shared ReadOnly Property KEO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEO_V goes through CType, so an entry of a non-Bitmap type under "KEO_V" raises
        ''' InvalidCastException at the caller's read.
        ''' </summary>
        Friend Shared ReadOnly Property KEO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEZ_C belongs to the last triple starting with KE; KNM follows with a different second
        ''' letter.
        ''' </summary>
        Friend Shared ReadOnly Property KEZ_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing and a thread UI culture of fr-FR, "KEZ_C" is
                ' searched in fr-FR, then in fr, then in the neutral set.
                Dim obj As Object = ResourceManager.GetObject("KEZ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEZ_R and KEZ_V share their prefix; only the trailing letter chooses the picture.
        ''' </summary>
        Friend Shared ReadOnly Property KEZ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEZ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KEZ_V returns Nothing when no resource set in the fallback chain has "KEZ_V".
        ''' </summary>
        Friend Shared ReadOnly Property KEZ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KEZ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KNM_C is reached as ResSLOVENSKO.KNM_C; it is Shared, so no object of the class is
        ''' involved.
        ''' </summary>
        Friend Shared ReadOnly Property KNM_C() As System.Drawing.Bitmap
            Get
                ' The lookup string "KNM_C" must equal the stored key exactly, letter case
                ' included.
                Dim obj As Object = ResourceManager.GetObject("KNM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KNM_R reads resourceCulture at call time, so a Culture assigned just before applies to
        ''' this read.
        ''' </summary>
        Friend Shared ReadOnly Property KNM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KNM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KNM_V is Friend and so stays outside the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property KNM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KNM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KOM_C and KNM_C both start with K and end with M; only the middle letter tells them
        ''' apart.
        ''' </summary>
        Friend Shared ReadOnly Property KOM_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk and "KOM_C" absent from the sk resources, the neutral
                ' resources supply the entry if they hold it.
                Dim obj As Object = ResourceManager.GetObject("KOM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KOM_R has no field of its own; the manager and culture fields shared by the class are
        ''' its only state.
        ''' </summary>
        Friend Shared ReadOnly Property KOM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KOM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KOM_V yields Nothing for a missing key rather than an exception, as long as the neutral
        ''' resources themselves are present.
        ''' </summary>
        Friend Shared ReadOnly Property KOM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KOM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KRU_C belongs to the last K triple; the L group starts with LEV after KRU_V.
        ''' </summary>
        Friend Shared ReadOnly Property KRU_C() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KRU_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KRU_R can be the first member read in a run and then is the one that creates the shared
        ''' ResourceManager.
        ''' </summary>
        Friend Shared ReadOnly Property KRU_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KRU_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' KRU_V throws InvalidCastException at its return line if the "KRU_V" entry is not a
        ''' Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property KRU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KRU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LEV_C opens the L group of four triples: LEV, LMI, LUC and LVC.
        ''' </summary>
        Friend Shared ReadOnly Property LEV_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing and thread UI culture it-IT, "LEV_C" is tried in
                ' it-IT, then in it, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("LEV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LEV_R is ReadOnly; its picture is fixed by the embedded resources, not by callers.
        ''' </summary>
        Friend Shared ReadOnly Property LEV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LEV_V shares resourceCulture with all other properties, so setting Culture for one
        ''' picture changes the lookup for all of them.
        ''' </summary>
        Friend Shared ReadOnly Property LEV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LEV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LMI_C is read through the class name; as a Shared member it does not need an instance.
        ''' </summary>
        Friend Shared ReadOnly Property LMI_C() As System.Drawing.Bitmap
            Get
                ' The key "LMI_C" is matched with letter case, so an entry named "LMI_c" would not
                ' be found.
                Dim obj As Object = ResourceManager.GetObject("LMI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LMI_R keeps nothing between calls; every read repeats the lookup.
        ''' </summary>
        Friend Shared ReadOnly Property LMI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LMI_V passes a Nothing through CType unchanged, so callers see Nothing when the key is
        ''' absent.
        ''' </summary>
        Friend Shared ReadOnly Property LMI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LMI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LUC_C and LVC_C differ in one middle letter, U against V, so a slip there returns the
        ''' other picture quietly.
        ''' </summary>
        Friend Shared ReadOnly Property LUC_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk-SK and no sk satellites deployed, "LUC_C" comes from the
                ' neutral resources.
                Dim obj As Object = ResourceManager.GetObject("LUC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LUC_R is Friend, outside the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property LUC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LUC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LUC_V propagates errors from GetObject, because it catches nothing.
        ''' </summary>
        Friend Shared ReadOnly Property LUC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LUC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LVC_C belongs to the last L triple in key order; MAL_C follows.
        ''' </summary>
        Friend Shared ReadOnly Property LVC_C() As System.Drawing.Bitmap
            Get
                ' If Culture is changed on another thread while "LVC_C" is being read, either
                ' culture may be used, because the field is read without a lock.
                Dim obj As Object = ResourceManager.GetObject("LVC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LVC_R returns the Bitmap found for "LVC_R" or Nothing; there is no substitute picture.
        ''' </summary>
        Friend Shared ReadOnly Property LVC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LVC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' LVC_V is ReadOnly and Shared: one way to read it and no way to set it.
        ''' </summary>
        Friend Shared ReadOnly Property LVC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LVC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAL_C opens the M group of five triples, from MAL to MYJ.
        ''' </summary>
        Friend Shared ReadOnly Property MAL_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing and thread UI culture es-ES, "MAL_C" goes to
                ' es-ES, then es, then the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("MAL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAL_R and MAR_R differ only in the last prefix letter, L against R.
        ''' </summary>
        Friend Shared ReadOnly Property MAL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAL_V reads resourceCulture each time, so its result follows the current Culture value.
        ''' </summary>
        Friend Shared ReadOnly Property MAL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAR_C is Shared; callers write ResSLOVENSKO.MAR_C with no object.
        ''' </summary>
        Friend Shared ReadOnly Property MAR_C() As System.Drawing.Bitmap
            Get
                ' An entry named "mar_c" would not match this case-sensitive key, and the property
                ' would return Nothing.
                Dim obj As Object = ResourceManager.GetObject("MAR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAR_R has no cache in this class; each read calls GetObject again.
        ''' </summary>
        Friend Shared ReadOnly Property MAR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MAR_V is Friend and therefore not public outside the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property MAR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MAR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MED_C follows MAR_V in key order and takes the same lookup path as every bitmap
        ''' property.
        ''' </summary>
        Friend Shared ReadOnly Property MED_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to sk and "MED_C" in an sk satellite, that entry wins over the
                ' neutral one regardless of the thread's UI culture.
                Dim obj As Object = ResourceManager.GetObject("MED_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MED_R returns Nothing when "MED_R" is missing from every resource set that is searched.
        ''' </summary>
        Friend Shared ReadOnly Property MED_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MED_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MED_V throws InvalidCastException if its entry holds a type other than Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property MED_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MED_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MIC_C and MED_C share only their first letter; MIC sits after MED in key order.
        ''' </summary>
        Friend Shared ReadOnly Property MIC_C() As System.Drawing.Bitmap
            Get
                ' The string passed here decides the picture; the name MIC_C plays no part in the
                ' lookup.
                Dim obj As Object = ResourceManager.GetObject("MIC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MIC_R is ReadOnly; no caller can assign a picture through it.
        ''' </summary>
        Friend Shared ReadOnly Property MIC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MIC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MIC_V may be the first read in a run, in which case it also builds the shared
        ''' ResourceManager.
        ''' </summary>
        Friend Shared ReadOnly Property MIC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MIC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MYJ_C begins the last M triple; NAM follows after MYJ_V.
        ''' </summary>
        Friend Shared ReadOnly Property MYJ_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing, a thread UI culture of sk-SK and an sk-SK
                ' satellite holding "MYJ_C", the sk-SK entry is returned.
                Dim obj As Object = ResourceManager.GetObject("MYJ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MYJ_R is Shared and Friend and is reached by class name inside this assembly.
        ''' </summary>
        Friend Shared ReadOnly Property MYJ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MYJ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' MYJ_V does not catch exceptions, so a failure to load the resources reaches its caller.
        ''' </summary>
        Friend Shared ReadOnly Property MYJ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MYJ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NAM_C opens the N group: NAM, NIT, NMV and NZA.
        ''' </summary>
        Friend Shared ReadOnly Property NAM_C() As System.Drawing.Bitmap
            Get
                ' The key "NAM_C" must match exactly, case included, or the property returns
                ' Nothing.
                Dim obj As Object = ResourceManager.GetObject("NAM_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NAM_R and NAM_V differ only in the final letter of their keys.
        ''' </summary>
        Friend Shared ReadOnly Property NAM_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NAM_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NAM_V keeps no reference to what it returns; a later read fetches again.
        ''' </summary>
        Friend Shared ReadOnly Property NAM_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NAM_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NIT_C reads resourceCulture at call time, so a Culture set before this read applies to
        ''' it.
        ''' </summary>
        Friend Shared ReadOnly Property NIT_C() As System.Drawing.Bitmap
            Get
                ' With Culture set to en and "NIT_C" in no en satellite, the neutral resources
                ' provide it if they hold it.
                Dim obj As Object = ResourceManager.GetObject("NIT_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NIT_R returns Nothing rather than the NIT_C or NIT_V picture when its own key is
        ''' missing.
        ''' </summary>
        Friend Shared ReadOnly Property NIT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NIT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NIT_V is ReadOnly; changing its picture means changing the embedded resources.
        ''' </summary>
        Friend Shared ReadOnly Property NIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NIT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NMV_C and NAM_C share first and last letters; only the middle letter separates them.
        ''' </summary>
        Friend Shared ReadOnly Property NMV_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture Nothing and thread UI culture sk-SK, "NMV_C" is tried in
                ' sk-SK, then in sk, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("NMV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NMV_R is reached as ResSLOVENSKO.NMV_R; being Shared, it needs no instance.
        ''' </summary>
        Friend Shared ReadOnly Property NMV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NMV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NMV_V throws InvalidCastException at its return line if the stored entry is not a
        ''' Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property NMV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NMV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NZA_C belongs to the last N triple; the key OM follows before the P group.
        ''' </summary>
        Friend Shared ReadOnly Property NZA_C() As System.Drawing.Bitmap
            Get
                ' Keys compare with letter case, so "NZA_C" does not match a stored "Nza_C".
                Dim obj As Object = ResourceManager.GetObject("NZA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NZA_R is Friend, outside the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property NZA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NZA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' NZA_V has no Try, so a MissingManifestResourceException reaches its caller if the
        ''' neutral resources cannot be found.
        ''' </summary>
        Friend Shared ReadOnly Property NZA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NZA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike every other key here, this one has no _C, _R or _V suffix and no sibling
        ''' variants. It still follows the same culture fallback, and it returns Nothing when the
        ''' key is missing.
        ''' </summary>
        Friend Shared ReadOnly Property OM() As System.Drawing.Bitmap
            Get
                ' Since "OM" carries no suffix, only this exact string reaches that entry;
                ' appending _C, _R or _V would look up different keys.
                Dim obj As Object = ResourceManager.GetObject("OM", resourceCulture)
                ' A missing "OM" entry comes back as Nothing through CType, just as for the
                ' suffixed keys.
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PAR_C opens the P group, nine triples from PAR to PUC, as many as the K group.
        ''' </summary>
        Friend Shared ReadOnly Property PAR_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk-SK and "PAR_C" only in the neutral resources,
                ' sk-SK and sk miss and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("PAR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PAR_R reads through the ResourceManager property, which returns the stored manager once
        ''' one exists.
        ''' </summary>
        Friend Shared ReadOnly Property PAR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PAR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PAR_V is ReadOnly and Shared; there is no setter to change it.
        ''' </summary>
        Friend Shared ReadOnly Property PAR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PAR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PBY_C and BBY_C share the letters BY; the leading letter decides which triple is read.
        ''' </summary>
        Friend Shared ReadOnly Property PBY_C() As System.Drawing.Bitmap
            Get
                ' The lookup for "PBY_C" misses a stored "pby_C" because case matters, yielding
                ' Nothing.
                Dim obj As Object = ResourceManager.GetObject("PBY_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PBY_R keeps no cached value; it queries the manager again on each read.
        ''' </summary>
        Friend Shared ReadOnly Property PBY_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PBY_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PBY_V returns Nothing when its key is in no searched resource set.
        ''' </summary>
        Friend Shared ReadOnly Property PBY_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PBY_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PEZ_C follows PBY_V in key order, and its triple ends with PEZ_V.
        ''' </summary>
        Friend Shared ReadOnly Property PEZ_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture de-DE, "PEZ_C" goes to de-DE, then
                ' de, then the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("PEZ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PEZ_R is Friend and therefore not public outside the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property PEZ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PEZ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PEZ_V catches nothing; exceptions from the lookup reach the caller as they were raised.
        ''' </summary>
        Friend Shared ReadOnly Property PEZ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PEZ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PIE_C reads the current resourceCulture, so its picture depends on Culture at the moment
        ''' of the call.
        ''' </summary>
        Friend Shared ReadOnly Property PIE_C() As System.Drawing.Bitmap
            Get
                ' A non-Bitmap entry under "PIE_C", such as an Icon, would make the next line
                ' throw.
                Dim obj As Object = ResourceManager.GetObject("PIE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PIE_R and PIE_V share their prefix; the final letter alone picks between them.
        ''' </summary>
        Friend Shared ReadOnly Property PIE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PIE_V is Shared; callers write ResSLOVENSKO.PIE_V.
        ''' </summary>
        Friend Shared ReadOnly Property PIE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POL_C and POP_C differ only in the final prefix letter, L against P.
        ''' </summary>
        Friend Shared ReadOnly Property POL_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk and an sk satellite holding "POL_C", the sk
                ' entry is returned before the neutral one is consulted.
                Dim obj As Object = ResourceManager.GetObject("POL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POL_R has no setter; its picture comes only from the embedded resources.
        ''' </summary>
        Friend Shared ReadOnly Property POL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POL_V yields Nothing when "POL_V" is missing, without falling back to POL_C or POL_R.
        ''' </summary>
        Friend Shared ReadOnly Property POL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POP_C follows POL_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property POP_C() As System.Drawing.Bitmap
            Get
                ' If Culture changes on another thread during this read, "POP_C" may be looked up
                ' in either culture, because the field is read without a lock.
                Dim obj As Object = ResourceManager.GetObject("POP_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POP_R may be the first property read in a run and then creates the shared manager.
        ''' </summary>
        Friend Shared ReadOnly Property POP_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POP_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' POP_V throws InvalidCastException if its entry is not a Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property POP_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POP_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRE_C and PRI_C differ only in the last prefix letter, E against I.
        ''' </summary>
        Friend Shared ReadOnly Property PRE_C() As System.Drawing.Bitmap
            Get
                ' The key "PRE_C" is matched with letter case, so a stored "PRE_c" would leave
                ' this property returning Nothing.
                Dim obj As Object = ResourceManager.GetObject("PRE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRE_R keeps no result between calls; each read looks the key up anew.
        ''' </summary>
        Friend Shared ReadOnly Property PRE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRE_V is Friend and Shared and is read by class name inside this assembly.
        ''' </summary>
        Friend Shared ReadOnly Property PRE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRI_C reads resourceCulture on each call, so a Culture set before the read governs it.
        ''' </summary>
        Friend Shared ReadOnly Property PRI_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture en-GB, "PRI_C" is tried in en-GB,
                ' then in en, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("PRI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRI_R is ReadOnly; assigning to it does not compile.
        ''' </summary>
        Friend Shared ReadOnly Property PRI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PRI_V returns Nothing for a missing key and passes any exception from GetObject on to
        ''' the caller.
        ''' </summary>
        Friend Shared ReadOnly Property PRI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PRI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PUC_C belongs to the last P triple; REV_C starts the R group next.
        ''' </summary>
        Friend Shared ReadOnly Property PUC_C() As System.Drawing.Bitmap
            Get
                ' A Nothing from this lookup passes through CType unchanged, so PUC_C then returns
                ' Nothing.
                Dim obj As Object = ResourceManager.GetObject("PUC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PUC_R and PUC_V differ only in the last letter of their keys.
        ''' </summary>
        Friend Shared ReadOnly Property PUC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PUC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' PUC_V keeps no state and relies only on the shared manager and culture fields.
        ''' </summary>
        Friend Shared ReadOnly Property PUC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PUC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' REV_C opens the R group of four triples: REV, ROZ, RSO and RUZ.
        ''' </summary>
        Friend Shared ReadOnly Property REV_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk-SK and "REV_C" in an sk-SK satellite, that entry
                ' is returned first.
                Dim obj As Object = ResourceManager.GetObject("REV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' REV_R is Shared; no instance of the class is needed to read it.
        ''' </summary>
        Friend Shared ReadOnly Property REV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("REV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' REV_V throws InvalidCastException at its return line if the stored entry is not a
        ''' Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property REV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("REV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ROZ_C and RUZ_C share first and last letters; only the middle letter tells them apart.
        ''' </summary>
        Friend Shared ReadOnly Property ROZ_C() As System.Drawing.Bitmap
            Get
                ' The key "ROZ_C" must match with letter case, or the lookup yields Nothing.
                Dim obj As Object = ResourceManager.GetObject("ROZ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ROZ_R is Friend and so stays outside the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property ROZ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ROZ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ROZ_V reads resourceCulture each time; a later Culture change affects only later reads.
        ''' </summary>
        Friend Shared ReadOnly Property ROZ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ROZ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RSO_C follows ROZ_V in key order, with RSO_R and RSO_V after it.
        ''' </summary>
        Friend Shared ReadOnly Property RSO_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture sk-SK, "RSO_C" is tried in sk-SK,
                ' then in sk, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("RSO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RSO_R keeps no result; each read asks the manager again.
        ''' </summary>
        Friend Shared ReadOnly Property RSO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RSO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RSO_V is ReadOnly; its picture comes from the embedded resources only.
        ''' </summary>
        Friend Shared ReadOnly Property RSO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RSO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RUZ_C belongs to the last R triple; SAB_C follows.
        ''' </summary>
        Friend Shared ReadOnly Property RUZ_C() As System.Drawing.Bitmap
            Get
                ' If "RUZ_C" holds an Icon instead of a Bitmap, the cast on the next line throws.
                Dim obj As Object = ResourceManager.GetObject("RUZ_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RUZ_R may be the first read of a run and then creates the shared ResourceManager.
        ''' </summary>
        Friend Shared ReadOnly Property RUZ_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUZ_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' RUZ_V yields Nothing, not another RUZ picture, when its own key is missing.
        ''' </summary>
        Friend Shared ReadOnly Property RUZ_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RUZ_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAB_C opens the S group, the largest here with eleven triples from SAB to SVI.
        ''' </summary>
        Friend Shared ReadOnly Property SAB_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to cs and "SAB_C" only in the neutral resources, the
                ' cs try misses and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("SAB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAB_R and SAL_R differ only in the last prefix letter.
        ''' </summary>
        Friend Shared ReadOnly Property SAB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SAB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAB_V is Shared and Friend and is read by class name within this assembly.
        ''' </summary>
        Friend Shared ReadOnly Property SAB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SAB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAL_C reads resourceCulture at call time, so the Culture value then in force decides its
        ''' lookup.
        ''' </summary>
        Friend Shared ReadOnly Property SAL_C() As System.Drawing.Bitmap
            Get
                ' "SAL_C" is matched case-sensitively, so a stored "sal_c" would not be found.
                Dim obj As Object = ResourceManager.GetObject("SAL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAL_R has no setter; callers cannot change its picture.
        ''' </summary>
        Friend Shared ReadOnly Property SAL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SAL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SAL_V catches no exceptions from GetObject or from the cast.
        ''' </summary>
        Friend Shared ReadOnly Property SAL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SAL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEA_C and SEN_C differ in one prefix letter, A against N.
        ''' </summary>
        Friend Shared ReadOnly Property SEA_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture pt-BR, "SEA_C" is tried in pt-BR,
                ' then in pt, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("SEA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEA_R keeps no copy of its result in this class.
        ''' </summary>
        Friend Shared ReadOnly Property SEA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEA_V returns Nothing for a missing key, provided the neutral resources load.
        ''' </summary>
        Friend Shared ReadOnly Property SEA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEN_C follows SEA_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property SEN_C() As System.Drawing.Bitmap
            Get
                ' A non-Bitmap entry under "SEN_C" makes the cast on the next line throw
                ' InvalidCastException.
                Dim obj As Object = ResourceManager.GetObject("SEN_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEN_R is ReadOnly and Shared and is read as ResSLOVENSKO.SEN_R.
        ''' </summary>
        Friend Shared ReadOnly Property SEN_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEN_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SEN_V and SEN_R differ only in the last letter of their keys.
        ''' </summary>
        Friend Shared ReadOnly Property SEN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SEN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SKA_C reads through the ResourceManager property; on the first read of a run it creates
        ''' the manager.
        ''' </summary>
        Friend Shared ReadOnly Property SKA_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk-SK, an sk satellite holding "SKA_C" and no sk-SK
                ' satellite, the sk entry is returned.
                Dim obj As Object = ResourceManager.GetObject("SKA_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SKA_R is Friend and therefore not public outside the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property SKA_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SKA_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SKA_V reads resourceCulture on each call, so a Culture set between two reads can change
        ''' the picture.
        ''' </summary>
        Friend Shared ReadOnly Property SKA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SKA_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SLU_C follows SKA_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property SLU_C() As System.Drawing.Bitmap
            Get
                ' The key "SLU_C" is matched with letter case; a different case in the resources
                ' leaves this property returning Nothing.
                Dim obj As Object = ResourceManager.GetObject("SLU_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SLU_R has no cache; every read calls GetObject again.
        ''' </summary>
        Friend Shared ReadOnly Property SLU_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SLU_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SLU_V yields Nothing when its key is missing, with no fallback to SLU_C or SLU_R.
        ''' </summary>
        Friend Shared ReadOnly Property SLU_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SLU_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SNI_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture sk-SK, "SNI_C" goes to sk-SK, then
                ' sk, then the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("SNI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SNI_R is ReadOnly; assignments to it do not compile.
        ''' </summary>
        Friend Shared ReadOnly Property SNI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SNI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SNI_V passes exceptions from the lookup straight to the caller.
        ''' </summary>
        Friend Shared ReadOnly Property SNI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SNI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SNV_C follows SNI_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property SNV_C() As System.Drawing.Bitmap
            Get
                ' An Icon stored under "SNV_C" would fail the Bitmap cast on the next line.
                Dim obj As Object = ResourceManager.GetObject("SNV_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SNV_R is Shared; callers need no instance.
        ''' </summary>
        Friend Shared ReadOnly Property SNV_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SNV_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SNV_V returns Nothing when "SNV_V" is in no searched resource set.
        ''' </summary>
        Friend Shared ReadOnly Property SNV_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SNV_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SOB_C reads resourceCulture at call time without a lock, so a concurrent Culture
        ''' assignment may or may not apply.
        ''' </summary>
        Friend Shared ReadOnly Property SOB_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to de and "SOB_C" only in the neutral resources, the
                ' de try misses and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("SOB_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SOB_R is Friend and Shared, read by class name inside the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property SOB_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOB_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SOB_V keeps no result in this class; a second read queries the manager again.
        ''' </summary>
        Friend Shared ReadOnly Property SOB_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOB_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' STR_C opens the STR triple, and STR_R and STR_V follow it.
        ''' </summary>
        Friend Shared ReadOnly Property STR_C() As System.Drawing.Bitmap
            Get
                ' "STR_C" must match the stored key with letter case, or Nothing comes back.
                Dim obj As Object = ResourceManager.GetObject("STR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' STR_R has no setter; its picture is fixed by the resources.
        ''' </summary>
        Friend Shared ReadOnly Property STR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("STR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' STR_V throws InvalidCastException at its return line if the entry is not a Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property STR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("STR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SVI_C belongs to the last S triple; the T group starts with TNC next.
        ''' </summary>
        Friend Shared ReadOnly Property SVI_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture nl-NL, "SVI_C" is tried in nl-NL,
                ' then in nl, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("SVI_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SVI_R may be the first read of a run and then builds the shared manager.
        ''' </summary>
        Friend Shared ReadOnly Property SVI_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SVI_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' SVI_V yields Nothing for a missing key.
        ''' </summary>
        Friend Shared ReadOnly Property SVI_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SVI_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TNC_C opens the T group of six triples: TNC, TOP, TRE, TRN, TTE and TVR.
        ''' </summary>
        Friend Shared ReadOnly Property TNC_C() As System.Drawing.Bitmap
            Get
                ' The key "TNC_C" is matched with letter case here, so "tnc_c" would not match.
                Dim obj As Object = ResourceManager.GetObject("TNC_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TNC_R is ReadOnly and Shared.
        ''' </summary>
        Friend Shared ReadOnly Property TNC_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TNC_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TNC_V catches nothing, so errors from the lookup reach the caller.
        ''' </summary>
        Friend Shared ReadOnly Property TNC_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TNC_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TOP_C follows TNC_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property TOP_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk-SK and "TOP_C" in an sk-SK satellite, that entry
                ' is returned before sk or the neutral resources are tried.
                Dim obj As Object = ResourceManager.GetObject("TOP_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TOP_R keeps no result between reads.
        ''' </summary>
        Friend Shared ReadOnly Property TOP_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TOP_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TOP_V reads resourceCulture each time, so later Culture changes affect later reads.
        ''' </summary>
        Friend Shared ReadOnly Property TOP_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TOP_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRE_C and TRN_C differ only in the last prefix letter, E against N.
        ''' </summary>
        Friend Shared ReadOnly Property TRE_C() As System.Drawing.Bitmap
            Get
                ' An entry of another type under "TRE_C" makes the next line throw
                ' InvalidCastException.
                Dim obj As Object = ResourceManager.GetObject("TRE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRE_R is Friend, outside the public surface of the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property TRE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRE_V returns Nothing when its key is missing, rather than a sibling picture.
        ''' </summary>
        Friend Shared ReadOnly Property TRE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRN_C follows TRE_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property TRN_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture ru-RU, "TRN_C" is tried in ru-RU,
                ' then in ru, then in the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("TRN_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRN_R has no setter, so its picture cannot be assigned by callers.
        ''' </summary>
        Friend Shared ReadOnly Property TRN_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRN_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TRN_V may be the first property read in a run and then creates the manager.
        ''' </summary>
        Friend Shared ReadOnly Property TRN_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRN_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TTE_C and TRE_C share first and last letters; only the middle letter tells them apart.
        ''' </summary>
        Friend Shared ReadOnly Property TTE_C() As System.Drawing.Bitmap
            Get
                ' "TTE_C" is matched case-sensitively, so a stored key with different case yields
                ' Nothing.
                Dim obj As Object = ResourceManager.GetObject("TTE_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TTE_R is Shared; callers write ResSLOVENSKO.TTE_R.
        ''' </summary>
        Friend Shared ReadOnly Property TTE_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TTE_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TTE_V keeps no state of its own between reads.
        ''' </summary>
        Friend Shared ReadOnly Property TTE_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TTE_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TVR_C belongs to the last T triple; VKR_C follows.
        ''' </summary>
        Friend Shared ReadOnly Property TVR_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk and no sk satellite, "TVR_C" comes from the
                ' neutral resources.
                Dim obj As Object = ResourceManager.GetObject("TVR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TVR_R is ReadOnly; its picture cannot be assigned.
        ''' </summary>
        Friend Shared ReadOnly Property TVR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TVR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' TVR_V passes exceptions to the caller uncaught.
        ''' </summary>
        Friend Shared ReadOnly Property TVR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TVR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VKR_C opens the V group of two triples, VKR and VRT.
        ''' </summary>
        Friend Shared ReadOnly Property VKR_C() As System.Drawing.Bitmap
            Get
                ' If "VKR_C" holds an Icon, the cast on the next line throws.
                Dim obj As Object = ResourceManager.GetObject("VKR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VKR_R and VRT_R differ in both of their last two prefix letters.
        ''' </summary>
        Friend Shared ReadOnly Property VKR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VKR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VKR_V reads resourceCulture on each call, so the current Culture decides its lookup.
        ''' </summary>
        Friend Shared ReadOnly Property VKR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VKR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VRT_C follows VKR_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property VRT_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing and thread UI culture sk-SK, "VRT_C" goes to sk-SK, then
                ' sk, then the neutral resources.
                Dim obj As Object = ResourceManager.GetObject("VRT_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VRT_R is Friend and Shared.
        ''' </summary>
        Friend Shared ReadOnly Property VRT_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VRT_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' VRT_V returns Nothing for a missing key.
        ''' </summary>
        Friend Shared ReadOnly Property VRT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VRT_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZAR_C opens the Z group, the last here, with five triples from ZAR to ZVO.
        ''' </summary>
        Friend Shared ReadOnly Property ZAR_C() As System.Drawing.Bitmap
            Get
                ' The key "ZAR_C" must match exactly, letter case included.
                Dim obj As Object = ResourceManager.GetObject("ZAR_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZAR_R keeps no result; each read looks the key up again.
        ''' </summary>
        Friend Shared ReadOnly Property ZAR_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZAR_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZAR_V has no setter.
        ''' </summary>
        Friend Shared ReadOnly Property ZAR_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZAR_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIH_C and ZIL_C differ only in the last prefix letter, H against L.
        ''' </summary>
        Friend Shared ReadOnly Property ZIH_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk-SK and "ZIH_C" only in the neutral resources,
                ' sk-SK and sk miss and the neutral entry is returned.
                Dim obj As Object = ResourceManager.GetObject("ZIH_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIH_R is Shared, so no instance is needed.
        ''' </summary>
        Friend Shared ReadOnly Property ZIH_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIH_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIH_V throws InvalidCastException if its entry is not a Bitmap.
        ''' </summary>
        Friend Shared ReadOnly Property ZIH_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIH_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIL_C follows ZIH_V in key order.
        ''' </summary>
        Friend Shared ReadOnly Property ZIL_C() As System.Drawing.Bitmap
            Get
                ' With Culture Nothing, "ZIL_C" uses the reading thread's CurrentUICulture, so two
                ' threads with different UI cultures may get different entries.
                Dim obj As Object = ResourceManager.GetObject("ZIL_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIL_R is Friend and therefore not public outside the assembly.
        ''' </summary>
        Friend Shared ReadOnly Property ZIL_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIL_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZIL_V catches nothing, so lookup errors reach the caller.
        ''' </summary>
        Friend Shared ReadOnly Property ZIL_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIL_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZMO_C and ZVO_C share first and last letters; the middle letter separates them.
        ''' </summary>
        Friend Shared ReadOnly Property ZMO_C() As System.Drawing.Bitmap
            Get
                ' A stored key "zmo_c" would not match this case-sensitive lookup.
                Dim obj As Object = ResourceManager.GetObject("ZMO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZMO_R may be the first read of a run and then creates the manager.
        ''' </summary>
        Friend Shared ReadOnly Property ZMO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZMO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZMO_V returns Nothing when its key is missing.
        ''' </summary>
        Friend Shared ReadOnly Property ZMO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZMO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZVO_C opens the last triple of the class; ZVO_V is its final property.
        ''' </summary>
        Friend Shared ReadOnly Property ZVO_C() As System.Drawing.Bitmap
            Get
                ' Example: with Culture set to sk and an sk satellite holding "ZVO_C", that entry
                ' is returned ahead of the neutral one.
                Dim obj As Object = ResourceManager.GetObject("ZVO_C", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZVO_R keeps no result in this class.
        ''' </summary>
        Friend Shared ReadOnly Property ZVO_R() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZVO_R", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        ''' <summary>
        ''' ZVO_V is the last property in key order; a new key that sorts after "ZVO_V" would go
        ''' below it.
        ''' </summary>
        Friend Shared ReadOnly Property ZVO_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZVO_V", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
