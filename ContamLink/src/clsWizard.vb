''' <summary>
''' Drives a step-by-step dialog sequence that turns one database record into CONTAM elements: a
''' species (picked or newly created) and then one typed source, or a combined source built from
''' several sub-sources. Each private step method shows one dialog and returns the next Steps value.
''' RunWizard loops over those values until it reaches Cancel or Done. The dialogs communicate
''' through three fields: selectedSpecies is set by the species steps and read when a source is
''' built, and lastSource is set when a source is accepted and read by the combined-source step.
''' </summary>
Public Class clsWizard
    ''' <summary>
    ''' The species that the next source will be built for. pickSpecies or newSpecies assigns it
    ''' when their dialog is accepted, and defineSource passes it to every source constructor, so a
    ''' species step must run before defineSource.
    ''' </summary>
    Private selectedSpecies As ContamBase.nsElements.ISpecies
    ''' <summary>
    ''' The source most recently accepted in defineSource. defineSuperSource reads it right after
    ''' each defineSource call to add that source to the combined source's sub-source list.
    ''' </summary>
    Private lastSource As ContamBase.nsElements.nsSourceSinkElements.ITyped_Source
    ''' <summary>
    ''' Which database the current record comes from. RunWizard sets it once, and every step
    ''' branches on it to choose the lookup object and the row types it reads.
    ''' </summary>
    Private DBaseType As ContamLinkWindowViewModel.DBType

    ''' <summary>
    ''' Step identifiers that the step methods return. RunWizard's loop tests raw numbers for some
    ''' of them: pickSpecies counts as 0, Cancel as 15, pickSubSources as 16 and Done as 17,
    ''' following declaration order. Inserting or reordering members would therefore change which
    ''' steps start and end the loop.
    ''' </summary>
    Public Enum Steps
        pickSpecies
        newSpecies
        Model
        Constant
        Pressure
        Burst
        Boundary
        Cutoff
        Decay
        DepVel
        DepRate
        PowerLaw
        Peak
        DepRes
        Super
        Cancel
        pickSubSources
        Done
    End Enum

    ''' <summary>
    ''' Runs the wizard for one record ID and returns True only when the last step reached is Done.
    ''' The ID is passed as a string and converted with CInt for each single-record step.
    ''' defineSuperSource gets the raw string because its particle-deposition lookups take a string
    ''' key.
    ''' </summary>
    Friend Function RunWizard(ByVal DBase_Type As ContamLinkWindowViewModel.DBType, SuperSource As Boolean, ByVal ID As String) As Boolean
        Dim Step1 As Steps
        ' The wizard starts at pickSpecies (0). If the library has no species yet it starts at
        ' newSpecies instead, because pickSpecies preselects the first entry of the species list
        ' and needs at least one.
        Step1 = 0
        DBaseType = DBase_Type
        If ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Count = 0 Then Step1 = Steps.newSpecies
        ' 16 is pickSubSources, so a combined-source request bypasses the single-species path
        ' entirely.
        If SuperSource Then Step1 = 16

        ' The loop stops on Cancel (15) or Done (17). Every other returned value is dispatched
        ' again, so a step can send the wizard back, for example pickSpecies returning newSpecies.
        Do Until Step1 = 15 Or Step1 = 17
            Select Case Step1
                Case Steps.pickSpecies
                    Step1 = pickSpecies(CInt(ID))
                Case Steps.newSpecies
                    Step1 = newSpecies(CInt(ID))
                Case Steps.Model
                    Step1 = SourceModel(CInt(ID))
                ' All the source-type steps share one handler. defineSource uses the step value
                ' itself to decide which kind of source to construct.
                Case Steps.Constant,
                Steps.Pressure,
                Steps.Burst,
                Steps.Boundary,
                Steps.Cutoff,
                Steps.Decay,
                Steps.DepVel,
                Steps.DepRate,
                Steps.PowerLaw,
                Steps.Peak,
                Steps.DepRes,
                Steps.Super
                    ' defineSource returns only Done or Cancel, so reaching this line always ends
                    ' the loop on the next test.
                    Step1 = defineSource(Step1, CInt(ID))
                Case Steps.pickSubSources
                    Step1 = defineSuperSource(ID)
            End Select
        Loop

        If Step1 = Steps.Done Then Return True
        Return False

    End Function

    ''' <summary>
    ''' Builds a combined source for one test or material. It lists every contaminant of the record
    ''' and lets the user pick some of them. For each pick it runs the species, model and source
    ''' steps inline, then offers an EditSUP dialog for the combined element. Once the pick dialog
    ''' is accepted, the method returns Done even if a sub-source step or the EditSUP dialog was
    ''' cancelled. Only cancelling the pick dialog returns Cancel.
    ''' </summary>
    Private Function defineSuperSource(strID As String) As Steps
        '   Pick subsources
        Dim nextStep As Steps
        Dim pickView As ContamBase.nsView.IViewVB
        Dim popup As IPopupView

        Dim classSS As ContamBase.nsElements.nsSourceSinkElements.Super_Source
        Dim resultList As List(Of ContamResult) = Nothing
        Dim objList As New List(Of KeyValuePair(Of String, String))
        Dim objData As Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String)) = Nothing

        Dim SSmodel As New PickSubSourcesViewModel

        ' The lookup that returns the record's contaminants depends on the database. The
        ' partition-coefficient database is queried by material, and the particle-deposition
        ' database takes the ID as a string.
        Select Case DBaseType
            Case ContamLinkWindowViewModel.DBType.MIBENIX
                resultList = ContamLinkWindowViewModel.myMibenixDB.ContamsInTest(CInt(strID))
            Case ContamLinkWindowViewModel.DBType.CSS
                resultList = ContamLinkWindowViewModel.myCombustionDB.ContamsInTest(CInt(strID))
            Case ContamLinkWindowViewModel.DBType.EPA
                resultList = ContamLinkWindowViewModel.myIaqDB.ContamsInTest(CInt(strID))
            Case ContamLinkWindowViewModel.DBType.PartCoef
                resultList = ContamLinkWindowViewModel.myPcDB.ContamsinMaterial(CInt(strID))
            Case ContamLinkWindowViewModel.DBType.PartDep
                resultList = ContamLinkWindowViewModel.myPdDB.ContamsinTest(strID)
        End Select

        '   Add all species to list. Let user to pick subsources
        For Each result As ContamResult In resultList
            ' Every contaminant of the record becomes a choice in the pick dialog. The user's
            ' selection comes back in SelectedSpeciesList.
            SSmodel.SubSpeciesList.Add(result)
            Select Case DBaseType
                Case ContamLinkWindowViewModel.DBType.CSS
                    objList.AddRange(ContamLinkWindowViewModel.myCombustionDB.ContamOnlyObject(CInt(result.ID)))
                Case ContamLinkWindowViewModel.DBType.EPA
                    objList.AddRange(ContamLinkWindowViewModel.myIaqDB.ContamOnlyObject(CInt(result.ID)))
                Case ContamLinkWindowViewModel.DBType.MIBENIX
                    objList.AddRange(ContamLinkWindowViewModel.myMibenixDB.ContamOnlyObject(CInt(result.ID)))
                Case ContamLinkWindowViewModel.DBType.PartCoef
                    objList.AddRange(ContamLinkWindowViewModel.myPcDB.ContamOnlyObject(CInt(result.ID)))
                Case ContamLinkWindowViewModel.DBType.PartDep
                    objList.AddRange(ContamLinkWindowViewModel.myPdDB.ContamOnlyObject(CInt(result.ID)))
            End Select
            ' The collection is rebuilt from objList on each pass. After the loop it holds the
            ' data rows of all listed contaminants, which the data popup shows beside the pick
            ' dialog.
            objData = New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))(objList)
        Next


        pickView = ContamLinkWindowViewModel.ViewService.GetView("PickSubSources")
        pickView.DataContext = SSmodel
        pickView.Owner = ContamLinkWindowViewModel.MainWindowView

        popup = ContamLinkWindowViewModel.ViewService.GetView("dataPopup")
        ' The data popup is opened alongside the dialog before ShowDialog blocks, and it is closed
        ' on both the accept and the cancel paths below.
        popup.Open(pickView, objData)

        If pickView.ShowDialog = True Then
            popup.Close()

            ' Starts the combined source before the sub-sources are defined, so each accepted
            ' sub-source can be appended to its list as soon as it exists.
            classSS = New ContamBase.nsElements.nsSourceSinkElements.Super_Source
            For Each result As ContamResult In SSmodel.SelectedSpeciesList
                ' pickSpecies needs a non-empty species list. When the list is empty, this call is
                ' skipped and nextStep keeps its earlier value, which is pickSpecies (0) on the
                ' first pass, so the check below routes to newSpecies. After newSpecies adds a
                ' species, later passes find the list non-empty.
                If ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Count > 0 Then nextStep = pickSpecies(CInt(result.ID))
                If nextStep = Steps.Cancel Then Exit For
                ' A species step returns Boundary or Model when a species was settled. Any other
                ' value, such as newSpecies from the pick dialog's create option or the default 0,
                ' sends this contaminant through newSpecies instead.
                If Not nextStep = Steps.Boundary And Not nextStep = Steps.Model Then
                    nextStep = newSpecies(CInt(result.ID))
                End If
                If nextStep = Steps.Cancel Then Exit For
                ' Boundary means the partition-coefficient database, where the source type is
                ' fixed. Every other database still asks which source model to use.
                If nextStep <> Steps.Boundary Then
                    nextStep = SourceModel(CInt(result.ID))
                    If nextStep = Steps.Cancel Then Exit For
                End If

                ' defineSource adds the accepted source to the library and records it in
                ' lastSource. That field is what the next line adds as a sub-source.
                nextStep = defineSource(nextStep, CInt(result.ID))
                If nextStep = Steps.Cancel Then Exit For
                classSS.SubSourceList.Add(lastSource)
            Next

            ' The combined-source dialog appears only if the last contaminant's source was
            ' accepted. Sub-sources accepted before a cancel stay in the library regardless.
            If nextStep = Steps.Done Then
                Dim sourceList As New Collections.ObjectModel.ObservableCollection(Of ContamBase.nsElements.IBaseElement)
                ' sourceList holds every library source, including those just added. superList
                ' below leaves out combined-type sources, giving the EditSUP view model one full
                ' list and one list without combined sources.
                For Each source As ContamBase.nsElements.nsSourceSinkElements.ITyped_Source In ContamLinkWindowViewModel.ContamLibrary.SourceElementList
                    sourceList.Add(source)
                Next

                Dim superList As New Collections.ObjectModel.ObservableCollection(Of ContamBase.nsElements.nsSourceSinkElements.ITyped_Source)
                For Each NewElement As ContamBase.nsElements.nsSourceSinkElements.ITyped_Source In ContamLinkWindowViewModel.ContamLibrary.SourceElementList
                    If NewElement.Source_Type <> ContamBase.nsElements.nsSourceSinkElements.enumSourceType.Super Then
                        superList.Add(NewElement)
                    End If
                Next

                Dim strName As String = Nothing
                objData = New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
                Select Case DBaseType
                    Case ContamLinkWindowViewModel.DBType.CSS
                        strName = ContamLinkWindowViewModel.myCombustionDB.GetTestName(CInt(strID))
                    Case ContamLinkWindowViewModel.DBType.EPA
                        strName = ContamLinkWindowViewModel.myIaqDB.GetTestName(CInt(strID))
                    Case ContamLinkWindowViewModel.DBType.MIBENIX
                        strName = ContamLinkWindowViewModel.myMibenixDB.GetTestName(CInt(strID))
                    Case ContamLinkWindowViewModel.DBType.PartCoef
                        strName = ContamLinkWindowViewModel.myPcDB.GetTestName(CInt(strID))
                    Case ContamLinkWindowViewModel.DBType.PartDep
                        strName = ContamLinkWindowViewModel.myPdDB.GetTestName(strID)
                End Select

                ' The description is the record's test or material name cut to 71 characters. For
                ' example, a 90-character name keeps its first 71.
                If strName.Length > 71 Then
                    classSS.Description = strName.Substring(0, 71)
                Else
                    classSS.Description = strName
                End If

                ' The element name is derived from the same test name through AnyNameToElementName
                ' and then cut to 15 characters. A converted name of 20 characters keeps only its
                ' first 15.
                strName = Utils.AnyNameToElementName(strName)
                If strName.Length > 15 Then
                    classSS.Name = strName.Substring(0, 15)
                Else
                    classSS.Name = strName
                End If

                Dim modelView As New ContamBase.nsViewModel.SuperSourceViewModel(classSS, sourceList, superList)
                Dim defineView As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditSUP")
                defineView.DataContext = modelView
                defineView.Owner = ContamLinkWindowViewModel.MainWindowView

                If defineView.ShowDialog = True Then
                    ' The combined source joins the library only when EditSUP is accepted. It is
                    ' keyed by its NameElement, as the species and single sources are.
                    ContamLinkWindowViewModel.ContamLibrary.SourceElementList.Add(classSS.NameElement, classSS)
                End If
            End If

            Return Steps.Done
        Else
            popup.Close()
            Return Steps.Cancel
        End If
    End Function


    ''' <summary>
    ''' Lets the user choose an existing library species for the record while the record's
    ''' contaminant data is shown beside the dialog. It returns newSpecies if the user asks to
    ''' create one, Boundary for the partition-coefficient database (whose only source type is the
    ''' boundary-layer source), Model for the other databases, and Cancel if the dialog is
    ''' dismissed.
    ''' </summary>
    Private Function pickSpecies(ByVal intID As Integer) As Steps
        Dim objData As New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Select Case DBaseType
            Case ContamLinkWindowViewModel.DBType.CSS
                objData = ContamLinkWindowViewModel.myCombustionDB.ContamOnlyObject(intID)
            Case ContamLinkWindowViewModel.DBType.EPA
                objData = ContamLinkWindowViewModel.myIaqDB.ContamOnlyObject(intID)
            Case ContamLinkWindowViewModel.DBType.MIBENIX
                objData = ContamLinkWindowViewModel.myMibenixDB.ContamOnlyObject(intID)
            Case ContamLinkWindowViewModel.DBType.PartCoef
                objData = ContamLinkWindowViewModel.myPcDB.ContamOnlyObject(intID)
            Case ContamLinkWindowViewModel.DBType.PartDep
                objData = ContamLinkWindowViewModel.myPdDB.ContamOnlyObject(intID)
        End Select


        Dim speciesPick As New PickSpeciesViewModel
        speciesPick.SpeciesList = ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values
        ' Preselects the first species. The callers reach this method only when the library
        ' already holds at least one.
        speciesPick.SelectedSpecies = speciesPick.SpeciesList(0)

        Dim pickSpeciesView As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("PickSpecies")
        pickSpeciesView.DataContext = speciesPick
        pickSpeciesView.Owner = ContamLinkWindowViewModel.MainWindowView

        Dim popup As IPopupView
        popup = ContamLinkWindowViewModel.ViewService.GetView("dataPopup")
        popup.Open(pickSpeciesView, objData)

        If pickSpeciesView.ShowDialog = True Then
            popup.Close()
            ' Choosing the create option leaves selectedSpecies untouched and hands over to
            ' newSpecies, which will set it.
            If speciesPick.CreateSpecies Then Return Steps.newSpecies
            selectedSpecies = speciesPick.SelectedSpecies
            If DBaseType = ContamLinkWindowViewModel.DBType.PartCoef Then
                Return Steps.Boundary
            Else
                Return Steps.Model
            End If
        Else
            popup.Close()
            Return Steps.Cancel
        End If
    End Function

    ''' <summary>
    ''' Builds a new species from the record's database row and shows it in the EditSpecies dialog
    ''' for the user to adjust. Values that are missing in the database become 0. If the dialog is
    ''' accepted, the species becomes selectedSpecies and is added to the library. It returns the
    ''' same next steps as pickSpecies.
    ''' </summary>
    Private Function newSpecies(ByVal intID As Integer) As Steps
        Dim defineView As ContamBase.nsView.IViewVB
        Dim ObjData As New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Dim speciesList As New Collections.ObjectModel.ObservableCollection(Of ContamBase.nsElements.IBaseElement)

        ' The existing species are passed to the species view model together with the new item, so
        ' the dialog can check the new one against those already in the library.
        For Each singleSpecies As ContamBase.nsElements.ISpecies In ContamLinkWindowViewModel.ContamLibrary.SpeciesList
            speciesList.Add(singleSpecies)
        Next


        Dim speciesItem As ContamBase.nsElements.Species = Nothing
        Dim modelView As ContamBase.nsViewModel.SpeciesModelView

        Select Case DBaseType
            Case ContamLinkWindowViewModel.DBType.CSS

                Dim emFactor As Combustion_Source_StrengthDataSet.Emission_FactorsRow = ContamLinkWindowViewModel.myCombustionDB.GetEmFactorByID(intID)
                ' In the combustion database the record ID identifies an emission factor, and the
                ' contaminant row is reached through that factor's property ID.
                Dim species As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = ContamLinkWindowViewModel.myCombustionDB.GetContamByID(emFactor.Prop_ID)
                ObjData = ContamLinkWindowViewModel.myCombustionDB.ContamOnlyObject(intID)

                Dim strNames As String = ""
                ' The description prefers the contaminant's notes, falls back to its name, and
                ' stays empty when both are null.
                If Not species.IsNotesNull Then
                    strNames = species.Notes
                ElseIf Not species.IsNameNull Then
                    strNames = species.Name
                End If

                ' Descriptions are capped at 71 characters in every branch except MIBENIX, which
                ' builds its own text.
                If strNames.Length > 71 Then strNames = strNames.Substring(0, 71)


                ' Density and diameter stay at 0, the default for Single, when the database value
                ' is null.
                Dim dDensity As Single
                If Not species.Is_Effective_Particle_Density__g_cm_3_Null Then
                    dDensity = CSng(species._Effective_Particle_Density__g_cm_3_)
                End If

                Dim dDiameter As Single
                If Not species.Is_Mean_Particle_Diameter__um_Null Then
                    dDiameter = CSng(species._Mean_Particle_Diameter__um_)
                End If

                Dim dMolWt As Single
                If species.IsMolecular_WeightNull Then
                    dMolWt = 0
                Else
                    dMolWt = CSng(species.Molecular_Weight)
                End If

                speciesItem = New ContamBase.nsElements.Species
                speciesItem.Name = Utils.AnyNameToElementName(species.Name)
                speciesItem.Description = strNames

                speciesItem.DefaultConcentration = 0
                speciesItem.MolecularWeight = dMolWt
                ' The fixed values below are the same in every database branch (specific heat
                ' 1000, molecular diffusion 0.00002, not simulated, trace). Only names,
                ' descriptions, molecular weight and the particle fields vary.
                speciesItem.SpecificHeat = 1000
                speciesItem.NonTrace = False
                speciesItem.DecayRate = 0
                speciesItem.Simulated = False
                speciesItem.MolecularDiffusion = 0.00002F

                speciesItem.DefaultConcentrationUnits = 0
                ' Only this branch sets non-zero unit indexes for density and diameter, with the
                ' raw database values stored unchanged below.
                speciesItem.EffectiveDensityUnits = 2
                speciesItem.MeanDiameterUnits = 6
                speciesItem.MolecularDiffusionUnits = 0
                speciesItem.SpecificHeatUnits = 0
                speciesItem.MeanDiameter = dDiameter
                speciesItem.EffectiveDensity = dDensity

            Case ContamLinkWindowViewModel.DBType.EPA
                ' In the EPA database the record ID identifies the contaminant itself, and its
                ' physical properties come from a separate row reached through Property_ID.
                Dim species As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow = ContamLinkWindowViewModel.myIaqDB.GetContamByID(intID)
                Dim propItem As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow = ContamLinkWindowViewModel.myIaqDB.GetPropertyByID(species.Property_ID)
                ObjData = ContamLinkWindowViewModel.myIaqDB.ContamOnlyObject(intID)
                Dim strNames As String
                ' The notes are used when present; otherwise the contaminant name is the
                ' description.
                If Not propItem.IsPropNotesNull Then
                    strNames = propItem.PropNotes
                Else
                    strNames = propItem.ContamName
                End If

                If strNames.Length > 71 Then strNames = strNames.Substring(0, 71)

                Dim dMolWt As Single
                If Not propItem.IsMolecular_weightNull Then
                    dMolWt = propItem.Molecular_weight
                Else
                    dMolWt = 0
                End If

                speciesItem = New ContamBase.nsElements.Species
                speciesItem.Name = Utils.AnyNameToElementName(propItem.ContamName)
                speciesItem.Description = strNames

                speciesItem.DefaultConcentration = 0
                speciesItem.MolecularWeight = dMolWt
                speciesItem.SpecificHeat = 1000
                speciesItem.NonTrace = False
                speciesItem.DecayRate = 0
                speciesItem.Simulated = False
                speciesItem.MolecularDiffusion = 0.00002F
                speciesItem.EffectiveDensity = 0
                speciesItem.MeanDiameter = 0

                speciesItem.DefaultConcentrationUnits = 0
                speciesItem.EffectiveDensityUnits = 0
                speciesItem.MeanDiameterUnits = 0
                speciesItem.MolecularDiffusionUnits = 0
                speciesItem.SpecificHeatUnits = 0

            Case ContamLinkWindowViewModel.DBType.MIBENIX
                Dim species As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow = ContamLinkWindowViewModel.myMibenixDB.GetContamByID(intID)
                ' MIBENIX properties are looked up by the contaminant's CAS value, which also appears
                ' in the description.
                Dim propItem As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow = ContamLinkWindowViewModel.myMibenixDB.GetPropertyByID(species.CAS)
                ObjData = ContamLinkWindowViewModel.myMibenixDB.ContamOnlyObject(intID)

                Dim dMolWt As Single
                If Not propItem.IsMolecularWeightNull Then
                    dMolWt = propItem.MolecularWeight
                Else
                    dMolWt = 0
                End If

                speciesItem = New ContamBase.nsElements.Species
                speciesItem.Name = Utils.AnyNameToElementName(propItem.ContamName)
                ' The MIBENIX description is the contaminant name and its CAS value joined with a
                ' comma. This is the one branch with no 71-character cut.
                speciesItem.Description = propItem.ContamName & ", " & propItem.CAS

                speciesItem.DefaultConcentration = 0
                speciesItem.MolecularWeight = dMolWt
                speciesItem.SpecificHeat = 1000
                speciesItem.NonTrace = False
                speciesItem.DecayRate = 0
                speciesItem.Simulated = False
                speciesItem.MolecularDiffusion = 0.00002F
                speciesItem.EffectiveDensity = 0
                speciesItem.MeanDiameter = 0

                speciesItem.DefaultConcentrationUnits = 0
                speciesItem.EffectiveDensityUnits = 0
                speciesItem.MeanDiameterUnits = 0
                speciesItem.MolecularDiffusionUnits = 0
                speciesItem.SpecificHeatUnits = 0

            Case ContamLinkWindowViewModel.DBType.PartCoef
                ' In the partition-coefficient database the record ID identifies a coefficient
                ' row, and the chemical row is found by that row's chemical name.
                Dim DatabaseCoef As Partition_CoefficientsDataSet.Partition_CoefficientRow = ContamLinkWindowViewModel.myPcDB.GetPartCoefByID(intID)
                Dim DatabaseChem As Partition_CoefficientsDataSet.ChemicalRow = ContamLinkWindowViewModel.myPcDB.GetChemicalByID(DatabaseCoef.Chemical_Name)
                ObjData = ContamLinkWindowViewModel.myPcDB.ContamOnlyObject(intID)
                Dim strNames As String
                If Not DatabaseChem.IsNotesNull Then
                    strNames = DatabaseChem.Notes
                Else
                    strNames = DatabaseChem.Chemical_Name
                End If

                If strNames.Length > 71 Then strNames = strNames.Substring(0, 71)

                Dim dMolWt As Single
                If Not DatabaseChem.IsMolecular_WeightNull Then
                    dMolWt = CSng(DatabaseChem.Molecular_Weight)
                Else
                    dMolWt = 0
                End If

                speciesItem = New ContamBase.nsElements.Species
                speciesItem.Name = Utils.AnyNameToElementName(DatabaseChem.Chemical_Name)
                speciesItem.Description = strNames

                speciesItem.DefaultConcentration = 0
                speciesItem.MolecularWeight = dMolWt
                speciesItem.SpecificHeat = 1000
                speciesItem.NonTrace = False
                speciesItem.DecayRate = 0
                speciesItem.Simulated = False
                speciesItem.MolecularDiffusion = 0.00002F
                speciesItem.EffectiveDensity = 0
                speciesItem.MeanDiameter = 0

                speciesItem.DefaultConcentrationUnits = 0
                speciesItem.EffectiveDensityUnits = 0
                speciesItem.MeanDiameterUnits = 0
                speciesItem.MolecularDiffusionUnits = 0
                speciesItem.SpecificHeatUnits = 0

            Case ContamLinkWindowViewModel.DBType.PartDep
                Dim TypedElement As Particle_DepositionDataSet.Deposition_ParameterRow = ContamLinkWindowViewModel.myPdDB.GetPartDepByID(intID)
                Dim Matrl As Particle_DepositionDataSet.ParticleRow = ContamLinkWindowViewModel.myPdDB.GetParticleByID(TypedElement.ParticleID)
                ObjData = ContamLinkWindowViewModel.myPdDB.ContamOnlyObject(intID)

                ' The description is the particle ID followed directly by the notes, with no
                ' separator between them, and is then cut to 71 characters.
                Dim strNames As String = Matrl.ParticleID
                If Not Matrl.IsNotesNull Then strNames &= Matrl.Notes

                If strNames.Length > 71 Then strNames = strNames.Substring(0, 71)

                Dim dDiameter As Single
                If Not Matrl.Is_Mean_Diameter__um_Null Then
                    dDiameter = CSng(Matrl._Mean_Diameter__um_)
                Else
                    dDiameter = 0
                End If

                speciesItem = New ContamBase.nsElements.Species

                speciesItem.Name = Utils.AnyNameToElementName(Matrl.ParticleID)
                speciesItem.Description = strNames

                speciesItem.DefaultConcentration = 0
                speciesItem.MolecularWeight = 0
                speciesItem.SpecificHeat = 1000
                speciesItem.NonTrace = False
                speciesItem.DecayRate = 0
                speciesItem.Simulated = False
                speciesItem.MolecularDiffusion = 0.00002F
                speciesItem.EffectiveDensity = 0

                speciesItem.DefaultConcentrationUnits = 0
                speciesItem.EffectiveDensityUnits = 0
                speciesItem.MeanDiameterUnits = 6
                speciesItem.MolecularDiffusionUnits = 0
                speciesItem.SpecificHeatUnits = 0
                ' The stored diameter is the database value divided by 1,000,000, so 2.5 becomes
                ' 0.0000025. This branch also sets unit index 6.
                speciesItem.MeanDiameter = CSng(dDiameter / 1000000.0)

        End Select

        ' One view model and dialog serve every database. The branches above differ only in how
        ' they fill speciesItem and ObjData.
        modelView = New ContamBase.nsViewModel.SpeciesModelView(speciesItem, speciesList)

        defineView = ContamLinkWindowViewModel.ViewService.GetView("EditSpecies")
        defineView.DataContext = modelView
        defineView.Owner = ContamLinkWindowViewModel.MainWindowView

        Dim popup As IPopupView = ContamLinkWindowViewModel.ViewService.GetView("dataPopup")
        popup.Open(defineView, ObjData)


        If defineView.ShowDialog = True Then
            selectedSpecies = speciesItem
            ' The species is added to the library before the popup closes. A later pickSpecies
            ' call will then find it in the list.
            ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Add(speciesItem.NameElement, speciesItem)
            popup.Close()
            If DBaseType = ContamLinkWindowViewModel.DBType.PartCoef Then
                Return Steps.Boundary
            Else
                Return Steps.Model
            End If
        Else
            popup.Close()
            Return Steps.Cancel
        End If
    End Function

    ''' <summary>
    ''' Suggests a source model from the record's equation text and returns the step for the model
    ''' the user confirms. The returned step selects the source type that defineSource will build.
    ''' It returns Cancel if the dialog is dismissed or if no model flag is set.
    ''' </summary>
    Private Function SourceModel(ByVal intID As Integer) As Steps
        Dim defineString As String = "", objData As New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Select Case DBaseType
            Case ContamLinkWindowViewModel.DBType.CSS
                Dim emFactor As Combustion_Source_StrengthDataSet.Emission_FactorsRow = ContamLinkWindowViewModel.myCombustionDB.GetEmFactorByID(intID)
                Dim model As Combustion_Source_StrengthDataSet.EquationRow = ContamLinkWindowViewModel.myCombustionDB.GetEquationByID(emFactor.Equ_ID)
                ' The equation text is lower-cased so the keyword tests below do not depend on
                ' capitalization.
                defineString = model.Equation.ToLower
                objData = ContamLinkWindowViewModel.myCombustionDB.ModelObject(intID)
            Case ContamLinkWindowViewModel.DBType.EPA
                Dim species As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow = ContamLinkWindowViewModel.myIaqDB.GetContamByID(intID)
                Dim model As EPA_Sources_of_Indoor_Air_EmissionsDataSet.EquationRow = ContamLinkWindowViewModel.myIaqDB.GetEquationByID(species.Model_ID)
                defineString = model.Equation.ToLower
                objData = ContamLinkWindowViewModel.myIaqDB.ModelObject(intID)
            Case ContamLinkWindowViewModel.DBType.MIBENIX
                Dim species As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow = ContamLinkWindowViewModel.myMibenixDB.GetContamByID(intID)
                Dim model As MIBENIX_Material_Emission_DatabaseDataSet.EquationRow = ContamLinkWindowViewModel.myMibenixDB.GetEquationByID(species.Model_ID)
                ' The MIBENIX data is matched on the equation's Description, not on an Equation
                ' column.
                defineString = model.Description.ToLower
                objData = ContamLinkWindowViewModel.myMibenixDB.ModelObject(intID)
            Case ContamLinkWindowViewModel.DBType.PartDep
                Dim part As Particle_DepositionDataSet.Deposition_ParameterRow = ContamLinkWindowViewModel.myPdDB.GetPartDepByID(intID)
                objData = ContamLinkWindowViewModel.myPdDB.PartDepObject(intID)
                ' Particle-deposition rows have no equation, so the text is made from whichever
                ' values are positive. If both rate and velocity are positive, the velocity test
                ' runs second and wins, giving "deposition velocity".
                If Not part.Is_DepositionRate__1_h_Null Then
                    If part._DepositionRate__1_h_ > 0 Then defineString = "deposition rate"
                End If
                If Not part.Is_DepositionVelocity__m_h_Null Then
                    If part._DepositionVelocity__m_h_ > 0 Then defineString = "deposition velocity"
                End If
        End Select

        Dim eqList As New ContamBase.nsViewModel.SourcePickViewModel
        ' Constant is always switched on as the default suggestion. Any keyword matched below
        ' switches on a second flag as well.
        eqList.Constant = True
        ' The keywords are tested in a fixed order and only the first match counts. A text
        ' containing both "decay" and "burst" suggests Decay. "deposition rate" passes the rate
        ' and dep test, while "deposition velocity" has no "rate" and falls through to the
        ' velocity test.
        If defineString.IndexOf("decay") >= 0 Then
            eqList.Decay = True
        ElseIf defineString.IndexOf("burst") >= 0 Then
            eqList.Burst = True
        ElseIf defineString.IndexOf("cutoff") >= 0 Then
            eqList.Cutoff = True
        ElseIf defineString.IndexOf("rate") >= 0 And defineString.IndexOf("dep") >= 0 Then
            eqList.DepRate = True
        ElseIf defineString.IndexOf("velocity") >= 0 And defineString.IndexOf("dep") >= 0 Then
            eqList.DepVel = True
        ElseIf defineString.IndexOf("peak") >= 0 Then
            eqList.Peak = True
        ElseIf defineString.IndexOf("power") >= 0 Then
            eqList.PowerLaw = True
        ElseIf defineString.IndexOf("pressure") >= 0 Then
            eqList.Pressure = True
        ElseIf defineString.IndexOf("layer") >= 0 Then
            eqList.BLD = True
        End If

        ' For particle deposition the boundary-layer, burst, constant, cutoff, power-law, pressure
        ' and peak choices are disabled. Constant is still set as a flag, but the dialog is given
        ' no enabled constant option.
        If DBaseType = ContamLinkWindowViewModel.DBType.PartDep Then
            eqList.BLDEnabled = False
            eqList.BurstEnabled = False
            eqList.ConstantEnabled = False
            eqList.CutoffEnabled = False
            eqList.PowerLawEnabled = False
            eqList.PressureEnabled = False
            eqList.PeakEnabled = False
        End If

        Dim defineView As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("PickSourceModel")
        Dim popup As IPopupView = ContamLinkWindowViewModel.ViewService.GetView("dataPopup")
        popup.Open(defineView, objData)
        defineView.DataContext = eqList
        defineView.Owner = ContamLinkWindowViewModel.MainWindowView


        ' If several flags are true, the first in this order decides the step: boundary layer,
        ' burst, constant, cutoff, decay, deposition rate, deposition velocity, power law,
        ' pressure, peak, then deposition with resuspension.
        If defineView.ShowDialog = True Then
            popup.Close()
            If eqList.BLD Then
                Return Steps.Boundary
            ElseIf eqList.Burst Then
                Return Steps.Burst
            ElseIf eqList.Constant Then
                Return Steps.Constant
            ElseIf eqList.Cutoff Then
                Return Steps.Cutoff
            ElseIf eqList.Decay Then
                Return Steps.Decay
            ElseIf eqList.DepRate Then
                Return Steps.DepRate
            ElseIf eqList.DepVel Then
                Return Steps.DepVel
            ElseIf eqList.PowerLaw Then
                Return Steps.PowerLaw
            ElseIf eqList.Pressure Then
                Return Steps.Pressure
            ElseIf eqList.Peak Then
                Return Steps.Peak
            ElseIf eqList.DepResusp Then
                Return Steps.DepRes
            End If
        Else
            popup.Close()
            Return Steps.Cancel
        End If
        Return Steps.Cancel
    End Function

    ''' <summary>
    ''' Creates the source for selectedSpecies whose type is given by NextStep. It fills the source
    ''' from the record's coefficients and opens the matching edit dialog with the source name
    ''' already set. If the user accepts, the source is added to the library, stored in lastSource,
    ''' and Done is returned; otherwise Cancel is returned.
    ''' </summary>
    Private Function defineSource(ByVal NextStep As Steps, ByVal intID As Integer) As Steps
        Dim objData As New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        ' The coefficients are filled positionally from the database row. Any coefficient that the
        ' branch does not set, or whose value is null, stays 0. For example, the
        ' partition-coefficient branch fills only B2, and the particle-deposition branch fills
        ' only B2 and C0.
        Dim B2 As Single, C0 As Single, D1 As Single, D2 As Single, E1 As Single
        Dim E2 As Single, F1 As Single, F2 As Single, G1 As Single, G2 As Single

        Dim sourceList As New Collections.ObjectModel.ObservableCollection(Of ContamBase.nsElements.IBaseElement)

        ' A snapshot of the library's current sources, which every source view model receives
        ' along with the species list.
        For Each NewElement As ContamBase.nsElements.nsSourceSinkElements.ITyped_Source In ContamLinkWindowViewModel.ContamLibrary.SourceElementList
            sourceList.Add(NewElement)
        Next

        Dim currSource As ContamBase.nsElements.nsSourceSinkElements.ITyped_Source = Nothing
        Dim sourceName As String = Nothing
        Dim defineView As ContamBase.nsView.IViewVB = Nothing

        objData = New Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))
        Select Case DBaseType
            Case ContamLinkWindowViewModel.DBType.CSS

                Dim emFactor As Combustion_Source_StrengthDataSet.Emission_FactorsRow = ContamLinkWindowViewModel.myCombustionDB.GetEmFactorByID(intID)
                Dim species As Combustion_Source_StrengthDataSet.Contaminant_PropertiesRow = ContamLinkWindowViewModel.myCombustionDB.GetContamByID(emFactor.Prop_ID)

                objData = ContamLinkWindowViewModel.myCombustionDB.EFactorObject(intID)
                If Not emFactor.IsCoef_1_ValueNull Then B2 = CSng(emFactor.Coef_1_Value)
                If Not emFactor.IsCoef_2_ValueNull Then C0 = CSng(emFactor.Coef_2_Value)
                If Not emFactor.IsCoef_3_ValueNull Then D1 = CSng(emFactor.Coef_3_Value)
                If Not emFactor.IsCoef_4_ValueNull Then D2 = CSng(emFactor.Coef_4_Value)
                If Not emFactor.IsCoef_5_ValueNull Then E1 = CSng(emFactor.Coef_5_Value)

                sourceName = Utils.AnyNameToElementName(species.Name)

            Case ContamLinkWindowViewModel.DBType.EPA
                Dim species As EPA_Sources_of_Indoor_Air_EmissionsDataSet.ContaminantRow = ContamLinkWindowViewModel.myIaqDB.GetContamByID(intID)
                Dim propItem As EPA_Sources_of_Indoor_Air_EmissionsDataSet.PropertyRow = ContamLinkWindowViewModel.myIaqDB.GetPropertyByID(species.Property_ID)

                objData = ContamLinkWindowViewModel.myIaqDB.ContamObject(intID)

                If Not species.IsCoeff_1Null Then B2 = species.Coeff_1
                If Not species.IsCoeff_2Null Then C0 = species.Coeff_2
                If Not species.IsCoeff_3Null Then D1 = species.Coeff_3
                If Not species.IsCoeff_4Null Then D2 = species.Coeff_4
                If Not species.IsCoeff_5Null Then E1 = species.Coeff_5
                If Not species.IsCoeff_6Null Then E2 = species.Coeff_6
                If Not species.IsCoeff_7Null Then F1 = species.Coeff_7
                If Not species.IsCoeff_8Null Then F2 = species.Coeff_8
                If Not species.IsCoeff_9Null Then G1 = species.Coeff_9
                If Not species.IsCoeff_10Null Then G2 = species.Coeff_10

                sourceName = Utils.AnyNameToElementName(propItem.ContamName)

            Case ContamLinkWindowViewModel.DBType.MIBENIX
                Dim species As MIBENIX_Material_Emission_DatabaseDataSet.ContaminantRow = ContamLinkWindowViewModel.myMibenixDB.GetContamByID(intID)
                Dim propItem As MIBENIX_Material_Emission_DatabaseDataSet.PropertyRow = ContamLinkWindowViewModel.myMibenixDB.GetPropertyByID(species.CAS)

                objData = ContamLinkWindowViewModel.myMibenixDB.ContamObject(intID)

                If Not species.IsCoeff_1Null Then B2 = species.Coeff_1
                If Not species.IsCoeff_2Null Then C0 = species.Coeff_2
                If Not species.IsCoeff_3Null Then D1 = species.Coeff_3
                If Not species.IsCoeff_4Null Then D2 = species.Coeff_4
                If Not species.IsCoeff_5Null Then E1 = species.Coeff_5
                If Not species.IsCoeff_6Null Then E2 = species.Coeff_6
                If Not species.IsCoeff_7Null Then F1 = species.Coeff_7
                If Not species.IsCoeff_8Null Then F2 = species.Coeff_8
                If Not species.IsCoeff_9Null Then G1 = species.Coeff_9
                If Not species.IsCoeff_10Null Then G2 = species.Coeff_10

                sourceName = Utils.AnyNameToElementName(propItem.ContamName)

            Case ContamLinkWindowViewModel.DBType.PartCoef
                Dim DatabaseCoef As Partition_CoefficientsDataSet.Partition_CoefficientRow = ContamLinkWindowViewModel.myPcDB.GetPartCoefByID(intID)
                Dim DatabaseChem As Partition_CoefficientsDataSet.ChemicalRow = ContamLinkWindowViewModel.myPcDB.GetChemicalByID(DatabaseCoef.Chemical_Name)

                objData = ContamLinkWindowViewModel.myPcDB.PartCoef1Object(intID)

                ' The partition coefficient is the only value read here, and it becomes the
                ' boundary-layer source's coefficient below.
                If Not DatabaseCoef.Is_Partition_Coefficient__g_air_g_material_Null Then B2 = CSng(DatabaseCoef._Partition_Coefficient__g_air_g_material_)

                sourceName = Utils.AnyNameToElementName(DatabaseChem.Chemical_Name)


            Case ContamLinkWindowViewModel.DBType.PartDep
                Dim part As Particle_DepositionDataSet.Deposition_ParameterRow = ContamLinkWindowViewModel.myPdDB.GetPartDepByID(intID)
                Dim matrl As Particle_DepositionDataSet.ParticleRow = ContamLinkWindowViewModel.myPdDB.GetParticleByID(part.ParticleID)

                objData = ContamLinkWindowViewModel.myPdDB.PartDepObject(intID)
                ' The deposition rate goes into B2 and the velocity into C0. The DepRate and
                ' DepVel cases below read exactly those two variables.
                If Not part.Is_DepositionRate__1_h_Null Then B2 = CSng(part._DepositionRate__1_h_)
                If Not part.Is_DepositionVelocity__m_h_Null Then C0 = CSng(part._DepositionVelocity__m_h_)

                sourceName = Utils.AnyNameToElementName(matrl.ParticleID)
        End Select

        Select Case NextStep
            Case Steps.Decay

                ' Each case builds the source for selectedSpecies, copies the relevant
                ' coefficients into it, and pairs a view model with its dialog. Every case assigns
                ' defineView, which the code after the Select relies on.
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Decaying_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Decaying_Source = currSource
                singleElement.u_ier = 0
                singleElement.InitialEmissionRate = B2
                singleElement.u_dc = 0
                singleElement.DecayConstant = C0

                Dim defineEDS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditEDS")
                Dim modelEDS As New ContamBase.nsViewModel.DecayingSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineEDS.DataContext = modelEDS
                defineView = defineEDS

            Case Steps.DepRate
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Deposition_Rate_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Deposition_Rate_Source = currSource
                ' The rate is divided by 3600, so a database value of 7.2 is stored as 0.002.
                singleElement.u_dr = 2
                singleElement.DepositionRate = B2 / 3600

                Dim defineDRS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditDRS")
                Dim modelDRS As New ContamBase.nsViewModel.DepositionRateSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineDRS.DataContext = modelDRS
                defineView = defineDRS

            Case Steps.DepVel
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Deposition_Velocity_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Deposition_Velocity_Source = currSource
                singleElement.u_DepVel = 4
                ' The database velocity is per hour, the stored one per second.
                singleElement.DepositionVelocity = C0 / 3600

                Dim defineDVS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditDVS")
                Dim modelDVS As New ContamBase.nsViewModel.DepositionVelocitySourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineDVS.DataContext = modelDVS
                defineView = defineDVS

            Case Steps.PowerLaw
                currSource = New ContamBase.nsElements.nsSourceSinkElements.PowerLaw_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.PowerLaw_Source = currSource
                singleElement.PLexponent = C0
                ' The converter's species is a shared setting, so it must be assigned before
                ' UnitConvert runs. Otherwise B2 would be converted using whatever species was set
                ' previously.
                ContamBase.nsUnits.ConSSConverter.SpeciesForConversion = singleElement.Species
                singleElement.PLconstant = CSng(ContamBase.nsUnits.ConSSConverter.UnitConvert(B2, 29, ContamBase.nsUnits.UnitDirection.Internal))
                ' The time-unit index stored on the source matches the one passed to the duration
                ' converter just below (2 here, and 1 in the peak case).
                singleElement.u_t = 2
                singleElement.TriggerTime = CSng(ContamBase.nsUnits.DurationConverter.UnitConvert(D1, 2, ContamBase.nsUnits.UnitDirection.Internal))

                Dim definePLM As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditPLM")
                Dim modelPLM As New ContamBase.nsViewModel.PowerLawSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                definePLM.DataContext = modelPLM
                defineView = definePLM

            Case Steps.Peak
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Peak_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Peak_Source = currSource
                singleElement.u_per = 29
                ContamBase.nsUnits.ConSSConverter.SpeciesForConversion = singleElement.Species
                singleElement.PeakEmissionRate = CSng(ContamBase.nsUnits.ConSSConverter.UnitConvert(B2, 29, ContamBase.nsUnits.UnitDirection.Internal))
                singleElement.ShapeCoefficient = C0
                singleElement.u_t = 1
                singleElement.TimeOfPeak = CSng(ContamBase.nsUnits.DurationConverter.UnitConvert(D1, 1, ContamBase.nsUnits.UnitDirection.Internal))

                Dim definePKM As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditPKM")
                Dim modelPKM As New ContamBase.nsViewModel.PeakSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                definePKM.DataContext = modelPKM
                defineView = definePKM

            Case Steps.Pressure
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Pressure_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Pressure_Source = currSource
                singleElement.u_g = 0
                singleElement.GenerationRate = B2
                singleElement.PressureExponent = C0

                Dim definePRS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditPRS")
                Dim modelPRS As New ContamBase.nsViewModel.PressureDrivenSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                definePRS.DataContext = modelPRS
                defineView = definePRS

            Case Steps.Boundary
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Boundary_Layer_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Boundary_Layer_Source = currSource
                ' For the boundary-layer model only the partition coefficient is taken from the
                ' data. The dialog supplies everything else.
                singleElement.Partition_Coefficient = B2

                Dim defineBLS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditBLD")
                Dim modelBLS As New ContamBase.nsViewModel.BLDSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineBLS.DataContext = modelBLS
                defineView = defineBLS

            Case Steps.Burst
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Burst_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Burst_Source = currSource
                singleElement.Umass = 0
                singleElement.MassAddedToZone = B2

                Dim defineBRS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditBRS")
                Dim modelBRS As New ContamBase.nsViewModel.BurstSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineBRS.DataContext = modelBRS
                defineView = defineBRS

            Case Steps.Constant
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Constant_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Constant_Source = currSource
                singleElement.GenerationRateUnits = 0
                singleElement.GenerationRate = B2
                singleElement.RemovalRateUnits = 0
                singleElement.RemovalRate = C0

                Dim defineCSS As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditCSS")
                Dim modelCSS As New ContamBase.nsViewModel.ConstantSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineCSS.DataContext = modelCSS
                defineView = defineCSS

            Case Steps.Cutoff
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Cutoff_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Cutoff_Source = currSource
                singleElement.u_g = 0
                singleElement.GenerationRate = B2
                singleElement.u_c = 0
                singleElement.CutoffConcentration = C0

                Dim defineCUT As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditCUT")
                Dim modelCUT As New ContamBase.nsViewModel.CutoffConcentrationSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineCUT.DataContext = modelCUT
                defineView = defineCUT

            Case Steps.DepRes
                currSource = New ContamBase.nsElements.nsSourceSinkElements.Deposition_Velocity_Resuspension_Source(selectedSpecies)
                Dim singleElement As ContamBase.nsElements.nsSourceSinkElements.Deposition_Velocity_Resuspension_Source = currSource
                ' The four coefficients map in order to the velocity, the deposition area, the
                ' resuspension value and its area. The first three are given unit index 0.
                singleElement.dV = B2
                singleElement.u_V = 0
                singleElement.dA = C0
                singleElement.u_dA = 0
                singleElement.R = D1
                singleElement.u_R = 0
                singleElement.rA = D2

                Dim defineDVR As ContamBase.nsView.IViewVB = ContamLinkWindowViewModel.ViewService.GetView("EditDVR")
                Dim modelDVR As New ContamBase.nsViewModel.DepositionResuspensionSourceViewModel(singleElement, sourceList, ContamLinkWindowViewModel.ContamLibrary.SpeciesList.Values)
                defineDVR.DataContext = modelDVR
                defineView = defineDVR

        End Select

        ' The source name comes from the species name through AnyNameToElementName. Unlike the
        ' combined source, it is not cut to 15 characters here. It is set through the view model
        ' so that the dialog shows it.
        CType(defineView.DataContext, ContamBase.nsViewModel.BaseElementViewModel).Name = sourceName
        ' The popup shows the record's data next to the edit dialog and is closed on both outcomes
        ' below.
        Dim popup As IPopupView = ContamLinkWindowViewModel.ViewService.GetView("dataPopup")
        popup.Open(defineView, objData)
        defineView.Owner = ContamLinkWindowViewModel.MainWindowView
        If defineView.ShowDialog = True Then
            ' Setting lastSource lets defineSuperSource collect this source as a sub-source. The
            ' source is added to the library under its NameElement only when the dialog is
            ' accepted.
            lastSource = currSource
            ContamLinkWindowViewModel.ContamLibrary.SourceElementList.Add(currSource.NameElement, currSource)
            popup.Close()
            Return Steps.Done
        Else
            popup.Close()
            Return Steps.Cancel
        End If

    End Function

End Class
