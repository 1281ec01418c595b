''' <summary>A small savegame folder for the tests, and where each box of Form1 stands in it.</summary>
Friend Module Savegame
    ''' <summary>
    ''' Each call makes a new folder under the temp path, named with a GUID in "N" format (32 hex
    ''' digits, no hyphens). Every test therefore edits its own copy and cannot see another test's
    ''' writes. The folder is not deleted here.
    ''' </summary>
    Function MakeFolder() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "savegame-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ' The settings children supply the four label values that the load test compares.
        ' statistics/money and statistics/loan are the entries for tbMoney and tbLoan. playTime
        ' has no box, so the save tests also show that data without a box survives a save.
        Dim career = <careerSavegame>
                         <settings><savegameName>Test farm</savegameName><mapTitle>Test Valley</mapTitle><saveDate>2026-12-16</saveDate><playerName>Tester</playerName></settings>
                         <statistics><money>123456</money><loan>50000</loan><playTime>77</playTime></statistics>
                     </careerSavegame>
        ' Every number is distinct (cow 11–15 and 101–110, pig 21–24 and 201–210, sheep 31–32 and
        ' 301–303, chicken 41–43, storage 501–507, digestate 61), so a box that reads or writes
        ' the wrong entry makes a test fail. The cow repeats grass, hay, powerFood and silage,
        ' which is why those entries need [1] and [2]. Storage potato (507) has no box. The three
        ' vehicles have dirt, no dirt and dirt, and the nested wheel has its own dirtAmount for
        ' the clean test.
        Dim vehicles = <careerVehicles>
                           <onCreateLoadedObject saveId="Animals_cow" className="Cow" numAnimals0="11" numAnimals1="12" manureFillLevel="13" liquidManureFillLevel="14">
                               <fillLevelMilk fillLevel="15"/>
                               <tipTriggerFillLevel fillType="straw" fillLevel="101"/>
                               <tipTriggerFillLevel fillType="grass" fillLevel="102"/>
                               <tipTriggerFillLevel fillType="hay" fillLevel="103"/>
                               <tipTriggerFillLevel fillType="powerFood" fillLevel="104"/>
                               <tipTriggerFillLevel fillType="silage" fillLevel="105"/>
                               <tipTriggerFillLevel fillType="water" fillLevel="106"/>
                               <tipTriggerFillLevel fillType="grass" fillLevel="107"/>
                               <tipTriggerFillLevel fillType="hay" fillLevel="108"/>
                               <tipTriggerFillLevel fillType="powerFood" fillLevel="109"/>
                               <tipTriggerFillLevel fillType="silage" fillLevel="110"/>
                           </onCreateLoadedObject>
                           <onCreateLoadedObject saveId="Animals_pig" className="Pig" numAnimals0="21" numAnimals1="22" manureFillLevel="23" liquidManureFillLevel="24">
                               <tipTriggerFillLevel fillType="wheat" fillLevel="201"/>
                               <tipTriggerFillLevel fillType="barley" fillLevel="202"/>
                               <tipTriggerFillLevel fillType="rape" fillLevel="203"/>
                               <tipTriggerFillLevel fillType="sunflower" fillLevel="204"/>
                               <tipTriggerFillLevel fillType="soybean" fillLevel="205"/>
                               <tipTriggerFillLevel fillType="maize" fillLevel="206"/>
                               <tipTriggerFillLevel fillType="potato" fillLevel="207"/>
                               <tipTriggerFillLevel fillType="sugarBeet" fillLevel="208"/>
                               <tipTriggerFillLevel fillType="straw" fillLevel="209"/>
                               <tipTriggerFillLevel fillType="water" fillLevel="210"/>
                           </onCreateLoadedObject>
                           <onCreateLoadedObject saveId="Animals_sheep" className="Sheep" numAnimals0="31" numAnimals1="32">
                               <tipTriggerFillLevel fillType="grass" fillLevel="301"/>
                               <tipTriggerFillLevel fillType="water" fillLevel="302"/>
                               <tipTriggerFillLevel fillType="hay" fillLevel="303"/>
                           </onCreateLoadedObject>
                           <onCreateLoadedObject saveId="Animals_chicken" className="Chicken" numAnimals0="41" numAnimals1="42" numActivePickupObjects="43"/>
                           <onCreateLoadedObject saveId="Storage_storage1" className="Storage">
                               <node fillType="wheat" fillLevel="501"/>
                               <node fillType="barley" fillLevel="502"/>
                               <node fillType="rape" fillLevel="503"/>
                               <node fillType="sunflower" fillLevel="504"/>
                               <node fillType="soybean" fillLevel="505"/>
                               <node fillType="maize" fillLevel="506"/>
                               <node fillType="potato" fillLevel="507"/>
                           </onCreateLoadedObject>
                           <onCreateLoadedObject saveId="BGA_bga" className="ProductionPointAnimalFoodBasic" digestateSiloFillLevel="61"/>
                           <vehicle filename="tractor.xml" dirtAmount="0.5"><wheel dirtAmount="0.7"/></vehicle>
                           <vehicle filename="trailer.xml"/>
                           <vehicle filename="combine.xml" dirtAmount="0.25"/>
                       </careerVehicles>
        ' Both files are written before the path is returned. Tests then compare them only through
        ' Read and ToString, not as raw text, except the empty-folder test.
        career.Save(IO.Path.Combine(folder, "careerSavegame.xml"))
        vehicles.Save(IO.Path.Combine(folder, "vehicles.xml"))
        Return folder
    End Function

    ''' <summary>
    ''' XElement.Load drops insignificant whitespace and ToString re-indents. Comparing
    ''' Read(...).ToString() therefore ignores layout and the declaration the form writes, and
    ''' counts only elements, attributes and their order.
    ''' </summary>
    Function Read(folder As String, file As String) As XElement
        Return XElement.Load(IO.Path.Combine(folder, file))
    End Function

    ''' <summary>The one element or attribute at path in file, as XPath finds it.</summary>
    Function Find(root As XElement, path As String) As XObject
        ' Paths are evaluated relative to the root element, so "statistics/money" on
        ' careerSavegame finds the money element. For a node-set path, XPathEvaluate returns an
        ' enumerable of nodes. Single throws when a path matches none or several, so each path in
        ' Entries must pick exactly one node. For example, the plain Cow & "grass'" without a
        ' position would match 102 and 107 and fail.
        Return CType(root.XPathEvaluate(path), IEnumerable).Cast(Of XObject)().Single()
    End Function

    Function ValueOf(entry As XObject) As String
        ' An attribute gives its Value. An element gives its concatenated text, so the money
        ' element yields "123456".
        Return If(TypeOf entry Is XAttribute, CType(entry, XAttribute).Value, CType(entry, XElement).Value)
    End Function

    Function Box(form As Form1, name As String) As TextBox
        ' Controls.Find with True also searches nested containers. Single requires exactly one
        ' control with that name, and CType throws if the control is not a TextBox.
        Return CType(form.Controls.Find(name, True).Single(), TextBox)
    End Function

    Const Cow = "onCreateLoadedObject[@saveId='Animals_cow']/tipTriggerFillLevel[@fillType='"
    Const Pig = "onCreateLoadedObject[@saveId='Animals_pig']/tipTriggerFillLevel[@fillType='"
    Const Sheep = "onCreateLoadedObject[@saveId='Animals_sheep']/tipTriggerFillLevel[@fillType='"
    ''' <summary>
    ''' Storage entries address node children, not tipTriggerFillLevel. So tbWheat reads 501 while
    ''' tbpswheat reads the pig's wheat trigger, 201.
    ''' </summary>
    Const Storage = "onCreateLoadedObject[@saveId='Storage_storage1']/node[@fillType='"

    ''' <summary>Each text box, its file, and the path of its entry in that file.</summary>
    ReadOnly Property Entries As String()() = {
        ({"tbMoney", "careerSavegame.xml", "statistics/money"}), ({"tbLoan", "careerSavegame.xml", "statistics/loan"}),
        ({"tbCows", "vehicles.xml", "onCreateLoadedObject[@className='Cow']/@numAnimals0"}), ({"tbcowsmale", "vehicles.xml", "onCreateLoadedObject[@className='Cow']/@numAnimals1"}),
        ({"tbPigs", "vehicles.xml", "onCreateLoadedObject[@className='Pig']/@numAnimals0"}), ({"tbpigsmale", "vehicles.xml", "onCreateLoadedObject[@className='Pig']/@numAnimals1"}),
        ({"tbSheeps", "vehicles.xml", "onCreateLoadedObject[@className='Sheep']/@numAnimals0"}), ({"tbsheepsmale", "vehicles.xml", "onCreateLoadedObject[@className='Sheep']/@numAnimals1"}),
        ({"tbChickens", "vehicles.xml", "onCreateLoadedObject[@className='Chicken']/@numAnimals0"}), ({"tbchickenmale", "vehicles.xml", "onCreateLoadedObject[@className='Chicken']/@numAnimals1"}),
        ({"tbEggs", "vehicles.xml", "onCreateLoadedObject[@className='Chicken']/@numActivePickupObjects"}),
        ({"tbMilk", "vehicles.xml", "onCreateLoadedObject/fillLevelMilk/@fillLevel"}),
        ({"tbmcow", "vehicles.xml", "onCreateLoadedObject[@className='Cow']/@manureFillLevel"}), ({"tblmcow", "vehicles.xml", "onCreateLoadedObject[@className='Cow']/@liquidManureFillLevel"}),
        ({"tbmpig", "vehicles.xml", "onCreateLoadedObject[@className='Pig']/@manureFillLevel"}), ({"tblmpig", "vehicles.xml", "onCreateLoadedObject[@className='Pig']/@liquidManureFillLevel"}),
        ({"tbbga", "vehicles.xml", "onCreateLoadedObject[@className='ProductionPointAnimalFoodBasic']/@digestateSiloFillLevel"}),
        ({"tbWheat", "vehicles.xml", Storage & "wheat']/@fillLevel"}), ({"tbBarley", "vehicles.xml", Storage & "barley']/@fillLevel"}),
        ({"tbRape", "vehicles.xml", Storage & "rape']/@fillLevel"}), ({"tbSunflower", "vehicles.xml", Storage & "sunflower']/@fillLevel"}),
        ({"tbsoybean", "vehicles.xml", Storage & "soybean']/@fillLevel"}), ({"tbmaize", "vehicles.xml", Storage & "maize']/@fillLevel"}),
        ({"tbpswheat", "vehicles.xml", Pig & "wheat']/@fillLevel"}), ({"tbpsbarley", "vehicles.xml", Pig & "barley']/@fillLevel"}),
        ({"tbpsrape", "vehicles.xml", Pig & "rape']/@fillLevel"}), ({"tbpssunflower", "vehicles.xml", Pig & "sunflower']/@fillLevel"}),
        ({"tbpssoybean", "vehicles.xml", Pig & "soybean']/@fillLevel"}), ({"tbpsmaize", "vehicles.xml", Pig & "maize']/@fillLevel"}),
        ({"tbpspotato", "vehicles.xml", Pig & "potato']/@fillLevel"}), ({"tbpssugarbeet", "vehicles.xml", Pig & "sugarBeet']/@fillLevel"}),
        ({"tbpsstraw", "vehicles.xml", Pig & "straw']/@fillLevel"}), ({"tbpswater", "vehicles.xml", Pig & "water']/@fillLevel"}),
        ({"tbssGrass", "vehicles.xml", Sheep & "grass']/@fillLevel"}), ({"tbsswater", "vehicles.xml", Sheep & "water']/@fillLevel"}),
        ({"tbsshay", "vehicles.xml", Sheep & "hay']/@fillLevel"}),
        ({"tbcsstraw", "vehicles.xml", Cow & "straw']/@fillLevel"}), ({"tbcswater", "vehicles.xml", Cow & "water']/@fillLevel"}),
        ({"tbcsgrass1", "vehicles.xml", Cow & "grass'][1]/@fillLevel"}), ({"tbcsgrass2", "vehicles.xml", Cow & "grass'][2]/@fillLevel"}),
        ({"tbcshay1", "vehicles.xml", Cow & "hay'][1]/@fillLevel"}), ({"tbcshay2", "vehicles.xml", Cow & "hay'][2]/@fillLevel"}),
        ({"tbcspowerfood1", "vehicles.xml", Cow & "powerFood'][1]/@fillLevel"}), ({"tbcspowerfood2", "vehicles.xml", Cow & "powerFood'][2]/@fillLevel"}),
        ({"tbcssilage1", "vehicles.xml", Cow & "silage'][1]/@fillLevel"}), ({"tbcssilage2", "vehicles.xml", Cow & "silage'][2]/@fillLevel"})}
End Module
