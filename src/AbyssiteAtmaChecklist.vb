''' <summary>
''' Tracks thirteen categories, each held in a DepositWithdraw keyed by item name, where True
''' means obtained and False means missing. Callers choose a category by the integer from one of
''' the shared properties.
''' </summary>
Public Class AbyssiteAtmaChecklist
    ''' <summary>
    ''' Each of these thirteen fields holds one category's state. Only New assigns them. Callers
    ''' never reach the fields directly: Deposit, Withdraw, DepositedItems and WithdrawnItems go
    ''' through ReturnDepositWithdraw, which maps a category number to one field, and Clear walks
    ''' all of them. Each instance creates its own thirteen DepositWithdraw objects, so no object is
    ''' shared between two checklists.
    ''' </summary>
    Private _Abyssite As DepositWithdraw
    Private _AtmaScars As DepositWithdraw
    Private _AtmaVisions As DepositWithdraw
    Private _AtmaHeroes As DepositWithdraw
    Private _AtmaKonschtat As DepositWithdraw
    Private _AtmaLaTheine As DepositWithdraw
    Private _AtmaTahrongi As DepositWithdraw
    Private _AtmaAttohwa As DepositWithdraw
    Private _AtmaMisareaux As DepositWithdraw
    Private _AtmaVunkerl As DepositWithdraw
    Private _AtmaAltepa As DepositWithdraw
    Private _AtmaGrauberg As DepositWithdraw
    ''' <summary>
    ''' _AtmaUleguerand is the last field and pairs with category number 12. Adding a category takes
    ''' a new field here, a seed list, a line in New, an enum member, a public property, a Case in
    ''' ReturnDepositWithdraw and a line in Clear. Without the Case, the new number falls through to
    ''' Nothing. Without the line in New, the field stays Nothing. Without the line in Clear, Clear
    ''' leaves that category's marks in place.
    ''' </summary>
    Private _AtmaUleguerand As DepositWithdraw

    ''' <summary>
    ''' These shared read-only lists only seed each instance. Each DepositWithdraw copies the
    ''' names into its own dictionary, so marking an item never alters them. A name listed twice
    ''' becomes one entry.
    ''' </summary>
    Private Shared ReadOnly AbyssiteList As New List(Of String)(New String() _
                                                                 {"Acumen - Crimson", "Acumen - Emerald",
                                                                 "Acumen - Ivory", "Avarice - Ivory",
                                                                 "Avarice - Vermillion", "Avarice - Viridian",
                                                                 "Celerity - Azure", "Celerity - Crimson",
                                                                 "Celerity - Ivory", "Confluence - Crimson",
                                                                 "Confluence - Indigo", "Confluence - Ivory",
                                                                 "Destiny - Crimson", "Destiny - Ivory",
                                                                 "Destiny - Viridian", "Expertise - Emerald",
                                                                 "Expertise - Ivory", "Expertise - Jade",
                                                                 "Fortune - Emerald", "Fortune - Ivory",
                                                                 "Fortune - Sapphire", "Furtherance - Ivory",
                                                                 "Furtherance - Sapphire", "Furtherance - Scarlet",
                                                                 "Guerdon - Ivory", "Guerdon - Vermillion",
                                                                 "Guerdon - Viridian", "Kismet - Ivory",
                                                                 "Kismet - Scarlet", "Kismet - Vermillion",
                                                                 "Lenity - Azure", "Lenity - Crimson",
                                                                 "Lenity - Emerald", "Lenity - Indigo",
                                                                 "Lenity - Jade", "Lenity - Sapphire",
                                                                 "Lenity - Scarlet", "Lenity - Vermillion",
                                                                 "Lenity - Viridian", "Merit - Azure",
                                                                 "Merit - Indigo", "Merit - Ivory", "Merit - Jade",
                                                                 "Merit - Sapphire", "Merit - Viridian",
                                                                 "Perspicacity - Ivory", "Perspicacity - Scarlet",
                                                                 "Perspicacity - Vermillion", "Prosperity - Azure",
                                                                 "Prosperity - Ivory", "Prosperity - Jade",
                                                                 "Reaper - Azure", "Reaper - Indigo",
                                                                 "Reaper - Ivory", "Sojourn - Emerald",
                                                                 "Sojourn - Indigo", "Sojourn - Ivory",
                                                                 "Sojourn - Jade", "Sojourn - Sapphire",
                                                                 "Sojourn - Scarlet", "Lunar - 1 Quest",
                                                                 "Lunar - Cruor", "Lunar - 7 Quests", "Cosmos",
                                                                 "Discernment"})

    ''' <summary>
    ''' Thirteen names, which is why a fresh checklist reports 13 names from
    ''' WithdrawnItems(AtmaScars). The underscore on an otherwise empty line is only layout. The
    ''' array literal still passes straight into the List(Of String) constructor, which copies the
    ''' elements in order.
    ''' </summary>
    Private Shared ReadOnly AtmaScarsList As List(Of String) = New List(Of String) _
                                                                   (New String() _
                                                                        _
                                                                        {"Ambition", "Azure Sky", "Banisher",
                                                                        "Camaraderie", "Dread", "Echoes",
                                                                        "Full Moon", "Future Fabulous", "Heir",
                                                                        "Hero", "Illusions", "Sellsword",
                                                                        "Truthseeker"})

    ''' <summary>
    ''' Nine names, the smallest category. A name containing an apostrophe, such as "Hell's
    ''' Guardian", has to be passed with the same apostrophe character to reach this entry.
    ''' </summary>
    Private Shared ReadOnly AtmaVisionsList As List(Of String) = New List(Of String) _
                                                                     (New String() _
                                                                          _
                                                                          {"Alpha and Omega", "Beast King",
                                                                          "Dragon Rider", "Hell's Guardian",
                                                                          "Hybrid Beast", "Impenetrable", "Kirin",
                                                                          "Luminous Wings", "Ultimate"})

    ''' <summary>
    ''' Twenty-three names, the largest Atma category. Only AbyssiteList, with 65 names, is larger.
    ''' </summary>
    Private Shared ReadOnly AtmaHeroesList As List(Of String) = New List(Of String) _
                                                                    (New String() _
                                                                         _
                                                                         {"Ace Angler", "Bushin", "Cobra Commander",
                                                                         "Dark Blade", "Dark Depths", "Ducal Guard",
                                                                         "Einherjar", "Fetching Footpad",
                                                                         "Griffon's Claw", "Harmony", "Illuminator",
                                                                         "Ingenuity", "Master Crafter", "Nightmares",
                                                                         "Perfect Attendance", "Rescuer",
                                                                         "Revelations", "Roaring Laughter",
                                                                         "Royal Lineage", "Savior",
                                                                         "Shattering Star", "Undying Loyalty",
                                                                         "Zenith"})

    ''' <summary>
    ''' Ten names. Every seed list is Shared, so it is built once for the class, before the first
    ''' instance is created, and each constructor call reads that same list.
    ''' </summary>
    Private Shared ReadOnly AtmaKonschtatList As List(Of String) = New List(Of String) _
                                                                       (New String() _
                                                                            _
                                                                            {"Beyond", "Cloak and Dagger",
                                                                            "Drifter", "Gales", "Noxious Fang",
                                                                            "Stormbird", "Stormbreath",
                                                                            "Thrashing Tendrils", "Vicissitude",
                                                                            "Voracious Violet"})

    ''' <summary>
    ''' Ten names. ReadOnly fixes only the reference: code in this class could still add to or
    ''' remove from the List itself, which would change the seed for every checklist created
    ''' afterwards. No member shown here changes it.
    ''' </summary>
    Private Shared ReadOnly AtmaLaTheineList As List(Of String) = New List(Of String) _
                                                                      (New String() _
                                                                           _
                                                                           {"Allure", "Baying Moon", "Ebon Hoof",
                                                                           "Eternity", "Heavens", "Lion",
                                                                           "Savage Tiger", "Stout Arm", "Tremors",
                                                                           "Twin Claw"})

    ''' <summary>
    ''' "Cosmos" also appears in AbyssiteList. Each category has its own dictionary, so marking
    ''' it in one category leaves the other unchanged.
    ''' </summary>
    Private Shared ReadOnly AtmaTahrongiList As List(Of String) = New List(Of String) _
                                                                      (New String() _
                                                                           _
                                                                           {"Adamantine", "Baleful Bones",
                                                                           "Calamity", "Claw", "Cosmos", "Dunes",
                                                                           "Harvester", "Impaler", "Siren Shadow",
                                                                           "Stronghold"})

    ''' <summary>
    ''' Ten names. None is repeated, so this category holds ten items in all.
    ''' </summary>
    Private Shared ReadOnly AtmaAttohwaList As List(Of String) = New List(Of String) _
                                                                     (New String() _
                                                                          _
                                                                          {"Clawed Butterfly", "Demonic Skewer",
                                                                          "Desert Worm", "Glutinous Ooze",
                                                                          "Golden Claw", "Impregnable Tower",
                                                                          "Lightning Beast", "Noxious Bloom",
                                                                          "Smoldering Sky", "Undying"})

    ''' <summary>
    ''' Ten names, passed to DepositWithdraw in the order written here.
    ''' </summary>
    Private Shared ReadOnly AtmaMisareauxList As List(Of String) = New List(Of String) _
                                                                       (New String() _
                                                                            _
                                                                            {"Bludgeoning Brute", "Cradle",
                                                                            "Deep Devourer", "Gnarled Horn",
                                                                            "Mounted Champion", "Rapid Reptilian",
                                                                            "Razed Ruins", "Strangling Wind",
                                                                            "Untouched", "Winged Enigma"})

    ''' <summary>
    ''' Ten names. "Would-Be King" includes its hyphen, so a caller has to pass the hyphen to reach
    ''' this entry.
    ''' </summary>
    Private Shared ReadOnly AtmaVunkerlList As List(Of String) = New List(Of String) _
                                                                     (New String() _
                                                                          _
                                                                          {"Apparitions", "Avaricious Ape",
                                                                          "Blinding Horn", "Demonic Lash",
                                                                          "Minikin Monstrosity", "Murky Miasma",
                                                                          "Sanguine Scythe", "Shimmering Shell",
                                                                          "Tusked Terror", "Would-Be King"})

    ''' <summary>
    ''' Thirteen names. The spellings here are the keys themselves, so a caller's text has to match
    ''' each name character for character. Any unusual spelling included, a mismatch means Deposit
    ''' and Withdraw find no entry to change.
    ''' </summary>
    Private Shared ReadOnly AtmaAltepaList As List(Of String) = New List(Of String) _
                                                                    (New String() _
                                                                         _
                                                                         {"Ascending One", "Brother Wolf",
                                                                         "Burning Effigy", "Crimson Scale",
                                                                         "Earth Wyrm", "Lone Wolf",
                                                                         "Merciless Matriarch", "Raised Tail",
                                                                         "Sand Emporer", "Scarlet Wing",
                                                                         "Scorpion Queen", "Smiting Blow",
                                                                         "Thousand Needles"})

    ''' <summary>
    ''' Thirteen names, the same size as the Altepa and Uleguerand categories.
    ''' </summary>
    Private Shared ReadOnly AtmaGraubergList As List(Of String) = New List(Of String) _
                                                                      (New String() _
                                                                           _
                                                                           {"Aquatic Ardor", "Despot",
                                                                           "Endless Nightmare", "Entwined Serpents",
                                                                           "Fallen One", "Fires and Flares",
                                                                           "Foe Flayer", "Hateful Stream",
                                                                           "Horned Beast", "Sea Daughter",
                                                                           "Solitary One", "Sundering Slash",
                                                                           "Winged Gloom"})

    ''' <summary>
    ''' Thirteen names. This is the last seed list, and the last line of New reads it.
    ''' </summary>
    Private Shared ReadOnly AtmaUleguerandList As List(Of String) = New List(Of String) _
                                                                        (New String() _
                                                                             _
                                                                             {"Blighted Breath", "Crushing Cudgel",
                                                                             "Frozen Fetters", "Holy Mountain",
                                                                             "Lake Lurker", "Omnipotent",
                                                                             "Persistent Predator", "Plaguebringer",
                                                                             "Purgatory", "Shrieking One",
                                                                             "Stone God", "Sun Eater",
                                                                             "War Lion"})


    ''' <summary>
    ''' Every category starts with all of its items missing. For example, a new checklist
    ''' returns the 13 scar names from WithdrawnItems(AtmaScars) and an empty list from
    ''' DepositedItems(AtmaScars).
    ''' </summary>
    Public Sub New()
        ' Each line wraps one shared seed list in a new DepositWithdraw. The lines do not depend
        ' on one another, so their order is free, but all thirteen must run. A field left
        ' unassigned stays Nothing, and any call that selects it, including Clear, would then
        ' throw NullReferenceException. AbyssiteList gives this category 65 names.
        _Abyssite = New DepositWithdraw(AbyssiteList)
        _AtmaScars = New DepositWithdraw(AtmaScarsList)
        _AtmaVisions = New DepositWithdraw(AtmaVisionsList)
        _AtmaHeroes = New DepositWithdraw(AtmaHeroesList)
        _AtmaKonschtat = New DepositWithdraw(AtmaKonschtatList)
        _AtmaLaTheine = New DepositWithdraw(AtmaLaTheineList)
        _AtmaTahrongi = New DepositWithdraw(AtmaTahrongiList)
        _AtmaAttohwa = New DepositWithdraw(AtmaAttohwaList)
        _AtmaMisareaux = New DepositWithdraw(AtmaMisareauxList)
        _AtmaVunkerl = New DepositWithdraw(AtmaVunkerlList)
        _AtmaAltepa = New DepositWithdraw(AtmaAltepaList)
        _AtmaGrauberg = New DepositWithdraw(AtmaGraubergList)
        _AtmaUleguerand = New DepositWithdraw(AtmaUleguerandList)
    End Sub

    ''' <summary>
    ''' The values run from 0 to 12 in declaration order, and these are the category numbers
    ''' callers pass. Reordering or inserting a member renumbers every category after it, so any
    ''' stored number would then select a different list.
    ''' </summary>
    Private Enum ChecklistCategory
        ''' <summary>
        ''' No member sets an explicit value, so Abyssite is 0 and each later member is one more
        ''' than the member before it.
        ''' </summary>
        Abyssite
        AtmaScars
        AtmaVisions
        AtmaHeroes
        AtmaKonschtat
        AtmaLaTheine
        AtmaTahrongi
        AtmaAttohwa
        AtmaMisareaux
        AtmaVunkerl
        AtmaAltepa
        AtmaGrauberg
        ''' <summary>
        ''' AtmaUleguerand is 12, the highest number that ReturnDepositWithdraw matches.
        ''' </summary>
        AtmaUleguerand
    End Enum

    ''' <summary>
    ''' The enum is private, so these shared properties are the public way to get a category
    ''' number. Each returns its member's integer value; this one returns 0.
    ''' </summary>
    Public Shared ReadOnly Property Abyssite As Integer
        Get
            ' CType converts the enum member to its underlying Integer, giving 0. The value is
            ' computed on each get; no field stores it.
            Return CType(ChecklistCategory.Abyssite, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaScars As Integer
        Get
            ' Returns 1, the number that selects the 13 scar names.
            Return CType(ChecklistCategory.AtmaScars, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaVisions As Integer
        Get
            ' Returns 2; this category holds 9 names.
            Return CType(ChecklistCategory.AtmaVisions, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaHeroes As Integer
        Get
            ' Returns 3; this category holds 23 names.
            Return CType(ChecklistCategory.AtmaHeroes, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaKonschtat As Integer
        Get
            ' Returns 4; this category holds 10 names.
            Return CType(ChecklistCategory.AtmaKonschtat, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaLaTheine As Integer
        Get
            ' Returns 5; this category holds 10 names.
            Return CType(ChecklistCategory.AtmaLaTheine, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaTahrongi As Integer
        Get
            ' Returns 6; this category holds 10 names, one of them "Cosmos".
            Return CType(ChecklistCategory.AtmaTahrongi, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaAttohwa As Integer
        Get
            ' Returns 7; this category holds 10 names.
            Return CType(ChecklistCategory.AtmaAttohwa, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaMisareaux As Integer
        Get
            ' Returns 8; this category holds 10 names.
            Return CType(ChecklistCategory.AtmaMisareaux, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaVunkerl As Integer
        Get
            ' Returns 9; this category holds 10 names.
            Return CType(ChecklistCategory.AtmaVunkerl, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaAltepa As Integer
        Get
            ' Returns 10; this category holds 13 names.
            Return CType(ChecklistCategory.AtmaAltepa, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaGrauberg As Integer
        Get
            ' Returns 11; this category holds 13 names.
            Return CType(ChecklistCategory.AtmaGrauberg, Integer)
        End Get
    End Property

    Public Shared ReadOnly Property AtmaUleguerand As Integer
        Get
            ' Returns 12, the last valid category number; this category holds 13 names.
            Return CType(ChecklistCategory.AtmaUleguerand, Integer)
        End Get
    End Property


    ''' <summary>
    ''' Marks itemName as obtained. A name not in that category is ignored without error. Names
    ''' must match exactly, case included, because the dictionary uses the default string
    ''' comparer.
    ''' </summary>
    Public Sub Deposit(ByVal categoryType As Integer, ByVal itemName As String)
        ' Take Deposit(AbyssiteAtmaChecklist.AtmaScars, "Hero") as an example. AtmaScars gives 1,
        ' the Select Case matches ChecklistCategory.AtmaScars, and _AtmaScars.Deposit("Hero")
        ' runs. Afterwards DepositedItems(1) lists "Hero" and WithdrawnItems(1) lists the other 12
        ' names. The category is resolved before itemName is used, so a bad category number throws
        ' whatever the name is.
        ReturnDepositWithdraw(categoryType).Deposit(itemName)
    End Sub

    ''' <summary>
    ''' Marks itemName as missing; unknown names are ignored, as in Deposit.
    ''' </summary>
    Public Sub Withdraw(ByVal categoryType As Integer, ByVal itemName As String)
        ' Continuing the Deposit example, Withdraw(AtmaScars, "Hero") puts "Hero" back among the
        ' 13 withdrawn names. Withdrawing a name that is already missing goes to the same
        ' DepositWithdraw.Withdraw call as any other name.
        ReturnDepositWithdraw(categoryType).Withdraw(itemName)
    End Sub

    ''' <summary>
    ''' This is the default property, so checklist(AbyssiteAtmaChecklist.AtmaScars) returns the
    ''' obtained names. Each call builds a new list, so changing the returned list does not
    ''' change the checklist.
    ''' </summary>
    Default Public ReadOnly Property DepositedItems(ByVal categoryType As Integer) As List(Of String)
        Get
            ' Each read looks up the category again. An index outside 0 to 12 throws
            ' NullReferenceException instead of returning an empty list.
            Return ReturnDepositWithdraw(categoryType).DepositedItems
        End Get
    End Property

    ''' <summary>
    ''' This returns the missing items of the chosen category. Its count plus the DepositedItems
    ''' count always equals the category size; after one deposit in AtmaScars that is 1 + 12 =
    ''' 13.
    ''' </summary>
    Public ReadOnly Property WithdrawnItems(ByVal categoryType As Integer) As List(Of String)
        Get
            ' This uses the same lookup as DepositedItems, so a given number selects the same
            ' DepositWithdraw object in both properties.
            Return ReturnDepositWithdraw(categoryType).WithdrawnItems
        End Get
    End Property

    ''' <summary>
    ''' Select Case compares the Integer argument with the enum members' underlying values.
    ''' </summary>
    Private Function ReturnDepositWithdraw(ByVal categoryType As Integer) As DepositWithdraw
        ' Cases are tested from top to bottom and the first match returns, so for 0 through 12 the
        ' function never reaches its end. For example, categoryType 6 passes the first six cases
        ' and returns _AtmaTahrongi. Each category needs exactly one Case here; if two Cases had
        ' the same value, the later one could never be reached.
        Select Case categoryType
            Case ChecklistCategory.Abyssite
                Return _Abyssite
            Case ChecklistCategory.AtmaScars
                Return _AtmaScars
            Case ChecklistCategory.AtmaVisions
                Return _AtmaVisions
            Case ChecklistCategory.AtmaHeroes
                Return _AtmaHeroes
            Case ChecklistCategory.AtmaKonschtat
                Return _AtmaKonschtat
            Case ChecklistCategory.AtmaLaTheine
                Return _AtmaLaTheine
            Case ChecklistCategory.AtmaTahrongi
                Return _AtmaTahrongi
            Case ChecklistCategory.AtmaAttohwa
                Return _AtmaAttohwa
            Case ChecklistCategory.AtmaMisareaux
                Return _AtmaMisareaux
            Case ChecklistCategory.AtmaVunkerl
                Return _AtmaVunkerl
            Case ChecklistCategory.AtmaAltepa
                Return _AtmaAltepa
            Case ChecklistCategory.AtmaGrauberg
                Return _AtmaGrauberg
            Case ChecklistCategory.AtmaUleguerand
                Return _AtmaUleguerand
        End Select

        ' A number outside 0 to 12 reaches this line. Deposit, Withdraw and both item
        ' properties then call a member on Nothing and throw NullReferenceException.
        Return Nothing
    End Function

    ''' <summary>
    ''' Resets every item in all thirteen categories to missing. The item names are kept, so
    ''' nothing has to be added again.
    ''' </summary>
    Public Sub Clear()
        ' Calls Clear on each of the thirteen objects in turn. No category depends on another, so
        ' the order does not matter. If one call threw, the categories after it would keep their
        ' marks.
        _Abyssite.Clear()
        _AtmaScars.Clear()
        _AtmaVisions.Clear()
        _AtmaHeroes.Clear()
        _AtmaKonschtat.Clear()
        _AtmaLaTheine.Clear()
        _AtmaTahrongi.Clear()
        _AtmaAttohwa.Clear()
        _AtmaMisareaux.Clear()
        _AtmaVunkerl.Clear()
        _AtmaAltepa.Clear()
        _AtmaGrauberg.Clear()
        _AtmaUleguerand.Clear()
    End Sub
End Class
