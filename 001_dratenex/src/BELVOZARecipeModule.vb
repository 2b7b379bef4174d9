' Each DoWork pass checks a PLC/VB handshake and, when the PLC asks for a new recipe, loads the
' machine's next order and its recipe, then writes them to process parameters through
' WriteOpcValue. DoWork runs a fixed chain: IsFlagSet, GetMachine, GetPart, GetRecipeList,
' WriteRecipe, WriteConstants, WriteToExecutableFile, CopyFiles, WriteFlags, and each step runs
' only if the one before returned True. The steps share state through instance fields: GetPart
' fills the order fields, GetRecipeList fills dictRecipe and lstWriteRecipes, and the later steps
' read both. ReloadSettings must load the links, mappings, paths and folders from ModuleSettings
' first; a link left at -1 makes its step skip or log. A successful pass sets the VB event to
' recipe-sent and clears the order's wait flag in the database, and some failures set the VB event
' to no-recipe-found instead.
Imports System.Data.SqlClient
Imports System.Threading

''' <summary>
''' Subclasses can turn group filtering around with Inclusive, skip the database flag with
''' bolWriteSqlFlags, and override GetPart, WriteConstants, WriteFlags and AfterRecipeLoaded.
''' Several log lines appear only when moduleName holds one of two names other than the one the
''' constructor sets.
''' </summary>
Public Class BELVOZARecipeModule : Inherits CommunicationModule

    ''' <summary>
    ''' Process parameters keyed by record link. Every *_link field below is a key into this
    ''' dictionary, and every OPC write targets one of its entries.
    ''' </summary>
    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Recipe values keyed by property_record_link, kept as plain text before any hex conversion.
    ''' The markstrangs, the executable arguments, the date code and the flasher file names are all
    ''' looked up here.
    ''' </summary>
    Private dictRecipe As New Dictionary(Of Integer, String)
    Private connection_string As String

    ''' <summary>
    ''' Pending OPC writes that GetRecipeList builds and WriteRecipe consumes. Each value is either
    ''' the recipe text or the StringToASCIIHex result for a hex-string parameter.
    ''' </summary>
    Private lstWriteRecipes As New List(Of RecipeWrite)
    ''' <summary>
    ''' Link whose value must equal PLC_EVENT_NEW_RECIPE before a pass starts. While it is -1,
    ''' IsFlagSet always returns False, so the module never writes.
    ''' </summary>
    Private plc_event_link As Integer = -1
    ''' <summary>
    ''' Link for the VB half of the handshake. IsFlagSet reads it and WriteOPCFlag writes it; it is
    ''' loaded from the vb_event setting.
    ''' </summary>
    Private vb_event_link As Integer = -1
    ''' <summary>
    ''' Order-value links loaded in ReloadSettings. -1 means the setting was missing and
    ''' WriteConstants only logs that step.
    ''' </summary>
    Private work_order_number_link As Integer
    ''' <summary>
    ''' Record link loaded from the part_no setting and used by WriteConstants for the part number
    ''' write; -1 when unset.
    ''' </summary>
    Protected bo As Integer
    Private work_order_quantity_link As Integer
    Private markstrang_1_number_of_characters_link As Integer
    Private markstrang_2_number_of_characters_link As Integer
    Private date_code_link As Integer
    Private part_description_link As Integer

    ''' <summary>
    ''' Field lengths passed to StringToASCIIHex when the target parameter has the hex-string
    ''' subscription type.
    ''' </summary>
    Private work_order_number_field_length As Integer = 8
    Protected part_no_field_length As Integer = 8
    Private start_date_field_length As Integer = 8

    ''' <summary>
    ''' Keys looked up in ModuleSettings by ReloadSettings.
    ''' </summary>
    Private work_order_number_link_module_setting As String = "work_order_number"
    Private part_no_link_module_setting As String = "part_no"
    Private work_order_quantity_link_module_setting As String = "work_order_quantity"
    Private markstrang_1_number_of_characters_link_module_setting As String = "number_of_characters"
    Private markstrang_2_number_of_characters_link_module_setting As String = "markstrang_2_number_of_characters"
    Private date_code_link_module_setting As String = "date_code"
    Private markstrang_1_size_module_setting As String = "markstrang_size"
    Private markstrang_1_max_size_moduel_setting As String = "markstrang_max_size"
    Private markstrang_2_size_module_setting As String = "markstrang_2_size"
    Private markstrang_2_max_size_moduel_setting As String = "markstrang_2_max_size"
    Private part_description_link_module_setting As String = "part_description"
    Private vb_event_link_module_setting As String = "vb_event"



    ''' <summary>
    ''' Order fields that GetPart fills and that WriteConstants and WriteSQLFlag read later in the
    ''' same pass.
    ''' </summary>
    Private card_no As String
    Private work_order_no As String

    Private part_description As String
    Protected part_no As String
    Private machine_id As String
    Private p_order As Integer
    Private op_number As Integer
    Private work_order_qty As Integer
    Private card_good_qty As Integer


    Private start_time As DateTime

    Private markstrang_1_number_of_characters As Integer    '=markstrang.length
    Private markstrang_1_index_module_setting As String = "markstrang_index_"   'Add number for the desired mapping index. 
    Private markstrang_1_size As Integer = 15   'The mapping amount in the module settings. Will be changed in ReloadSettings, if the module setting markstrang_size is present
    Private markstrang_1_max_size As Integer = 250  'The maximum size of the markstrang. If the length of the strang is less than this, it will be filled with spaces. Will be changed in ReloadSettings, if the module setting markstrang_max_size is present
    Private markstrang_1_module_setting As String = "markstrang_record_link"
    Private markstrang_1_record_link As Integer = -1    'The link where the strang will be written.
    Private markstrang_1_divider As String = ";"
    Private markstrang_1_start_sign As Byte = &H2
    Private markstrang_1_stop_sign As Byte = &H3
    ''' <summary>
    ''' Declared with upper bound markstrang_1_size, so it holds size+1 entries: 16 by default,
    ''' indices 0 to 15. Field initializers run in declaration order, so the size above is already
    ''' 15 here.
    ''' </summary>
    Private markstrang_1_mapping(markstrang_1_size) As Integer

    Private markstrang_2_number_of_characters As Integer
    Private markstrang_2_index_module_setting As String = "markstrang_2_index_"
    Private markstrang_2_size As Integer = 15
    Private markstrang_2_max_size As Integer = 250
    Private markstrang_2_module_setting As String = "markstrang_2_record_link"
    Private markstrang_2_record_link As Integer = -1
    Private markstrang_2_divider As String = ";"
    Private markstrang_2_start_sign As Byte = &H2
    Private markstrang_2_stop_sign As Byte = &H3
    ''' <summary>
    ''' Same layout as markstrang_1_mapping, filled from the markstrang_2_index_N settings.
    ''' </summary>
    Private markstrang_2_mapping(markstrang_2_size) As Integer

    Private path_to_executable_module_setting As String = "path_to_executable"
    Private path_to_executable As String

    Private executable_input_data_mapping_size As Integer = 10
    ''' <summary>
    ''' Upper bound 10 gives 11 slots, read from executable_input_data_mapping_0 through _10. Each
    ''' slot holds a dictRecipe key whose value becomes a select argument, and -1 marks an unused
    ''' slot.
    ''' </summary>
    Private executable_input_data_mapping(executable_input_data_mapping_size) As Integer
    Private executable_input_data_mapping_module_setting As String = "executable_input_data_mapping"

    Private executable_camera_position_module_setting As String = "executable_camera_position"
    Private executable_camera_position As String

    ''' <summary>
    ''' Link whose value decides whether the executable runs. It runs only when that value converts
    ''' to False.
    ''' </summary>
    Dim perform_executable_record_no As Integer

    Private perform_executable_record_no_module_setting As String = "perform_executable_record_no"

    Private lstGroups As New List(Of String)
    ''' <summary>
    ''' False excludes recipe rows whose group is in lstGroups; True keeps only those rows.
    ''' </summary>
    Protected Inclusive As Boolean = False

    ''' <summary>
    ''' Target folders for the flasher hex copies, from flasher_folder1 to flasher_folder10. While
    ''' the list is empty, CopyFiles does nothing and returns True.
    ''' </summary>
    Private listFlasherFolders As New List(Of String)
    Private flasher_folder_module_setting As String = "flasher_folder"
    Private flasher_prog_folder As String
    Private flasher_data_folder As String
    Private flasher_prog_folder_module_setting As String = "flasher_prog_folder"
    Private flasher_data_folder_module_setting As String = "flasher_data_folder"
    ''' <summary>
    ''' Links into dictRecipe whose values name the program and data hex files.
    ''' </summary>
    Private flasher_prog_file_name_property_link As Integer
    Private flasher_data_file_name_property_link As Integer

    Private flasher_prog_file_name_property_link_module_setting As String = "flasher_prog_file_name_property_link"
    Private flasher_data_file_name_property_link_module_setting As String = "flasher_data_file_name_property_link"

    ''' <summary>
    ''' Values the PLC writes to plc_event_link; only NEW_RECIPE starts a pass.
    ''' </summary>
    Private Shared PLC_EVENT_NO_RECIPE As Integer = 0
    Private Shared PLC_EVENT_NEW_RECIPE As Integer = 1

    ''' <summary>
    ''' Values written to vb_event_link. It must read 0 before a pass starts, becomes 1 after a
    ''' successful write, and becomes 2 when no recipe, executable run or flasher files could be
    ''' prepared.
    ''' </summary>
    Protected Shared VB_EVENT_READY_FOR_RECIPE As Integer = 0
    Protected Shared VB_EVENT_RECIPE_SENT As Integer = 1
    Protected Shared VB_EVENT_NO_RECIPE_FOUND As Integer = 2

    ''' <summary>
    ''' A subclass can set this False so that WriteSQLFlag returns True without touching the
    ''' database.
    ''' </summary>
    Protected bolWriteSqlFlags As Boolean = True


    ''' <summary>
    ''' Stores the shared parameter dictionary and the connection string, names the log file after
    ''' the module plus the machine of the PLC event parameter, and seeds lstGroups with one group
    ''' name.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String, plc_event_link As Integer)
        MyBase.New(1000)

        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
        Me.moduleName = "BELVOZARecipeModule"
        loggFile = moduleName
        Try
            ' If plc_event_link is not in the dictionary, the lookup throws, the exception is
            ' swallowed, and the log file keeps just the module name.
            loggFile += "_" + dictProcess_parameters(plc_event_link).Machine_id
        Catch ex As Exception

        End Try


        Me.plc_event_link = plc_event_link
        ' With Inclusive left False, recipe rows in this group are left out of both dictRecipe and
        ' the OPC writes.
        lstGroups.Add("1506 - Stn.200 - Packlinje")
    End Sub

    ''' <summary>
    ''' Reads each setting in its own Try block, so a missing or non-numeric entry only resets that
    ''' one value to its default (usually -1) and logs it, and the rest still load. Nothing runs
    ''' when ModuleSettings is Nothing, so earlier values stay in place.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()


        If ModuleSettings IsNot Nothing Then
            OnLoggValue("------------------Begin load settings------------------------")

            Try
                ' Without this link, IsFlagSet never passes, so a missing vb_event setting stops
                ' the module completely.
                vb_event_link = CInt(ModuleSettings(vb_event_link_module_setting))
            Catch ex As Exception
                vb_event_link = -1
                OnLoggValue("Missing " + vb_event_link_module_setting + " unable to initialize vb flag.")
            End Try
            Try
                ' ReDim comes after the conversion, so a bad size leaves the array length as it
                ' was while the size field returns to 15. Example: markstrang_size 5 gives a
                ' 6-entry array read from markstrang_index_0 to markstrang_index_5.
                markstrang_1_size = CInt(ModuleSettings(markstrang_1_size_module_setting))
                ReDim markstrang_1_mapping(markstrang_1_size)
            Catch ex As Exception
                markstrang_1_size = 15
                OnLoggValue("Missing " + markstrang_1_size_module_setting + ". Will use default size of " + markstrang_1_size.ToString() + ".")
            End Try
            Try
                markstrang_1_max_size = CInt(ModuleSettings(markstrang_1_max_size_moduel_setting))
            Catch ex As Exception
                markstrang_1_max_size = 250
                OnLoggValue("Missing " + markstrang_1_max_size_moduel_setting + ". Will use default size of " + markstrang_1_max_size.ToString() + ".")
            End Try
            Try
                work_order_number_link = CInt(ModuleSettings(work_order_number_link_module_setting))
            Catch ex As Exception
                work_order_number_link = -1
                OnLoggValue("Missing " + work_order_number_link_module_setting + " unable to initialize work order number.")
            End Try
            Try
                part_description_link = CInt(ModuleSettings(part_description_link_module_setting))
            Catch ex As Exception
                part_description_link = -1
                OnLoggValue("Missing " + part_description_link_module_setting + " unable to initialize part description.")
            End Try
            Try
                ' A missing part_no setting leaves bo at -1, so WriteConstants skips the part
                ' number write.
                bo = CInt(ModuleSettings(part_no_link_module_setting))
            Catch ex As Exception
                bo = -1
                OnLoggValue("Missing " + part_no_link_module_setting + " unable to initialize part no.")
            End Try
            Try
                work_order_quantity_link = CInt(ModuleSettings(work_order_quantity_link_module_setting))
            Catch ex As Exception
                work_order_quantity_link = -1
                OnLoggValue("Missing " + work_order_quantity_link_module_setting + " unable to initialize work order quantity.")
            End Try
            Try
                markstrang_1_number_of_characters_link = CInt(ModuleSettings(markstrang_1_number_of_characters_link_module_setting))

            Catch ex As Exception
                markstrang_1_number_of_characters_link = -1
                OnLoggValue("Missing " + markstrang_1_number_of_characters_link_module_setting + " unable to initialize number of charaters.")

            End Try
            Try
                markstrang_2_number_of_characters_link = CInt(ModuleSettings(markstrang_2_number_of_characters_link_module_setting))
            Catch ex As Exception
                markstrang_2_number_of_characters_link = -1
                OnLoggValue("Missing " + markstrang_2_number_of_characters_link_module_setting + " unable to initialize number of charaters.")
            End Try
            Try
                date_code_link = CInt(ModuleSettings(date_code_link_module_setting))
            Catch ex As Exception
                date_code_link = -1
                OnLoggValue("Missing " + date_code_link_module_setting + " unable to initialize date code.")

            End Try

            ' The loop follows the actual array length, not the size field. A missing index
            ' becomes -1, which adds an empty segment to the markstrang.
            For nDx As Integer = 0 To markstrang_1_mapping.Length - 1
                Try
                    markstrang_1_mapping(nDx) = CInt(ModuleSettings(markstrang_1_index_module_setting + nDx.ToString))
                Catch ex As Exception
                    markstrang_1_mapping(nDx) = -1
                    OnLoggValue("Missing markstrang index " + nDx.ToString + ", markstrang will be incomplete.")
                End Try
            Next

            Try
                markstrang_1_record_link = CInt(ModuleSettings(markstrang_1_module_setting))

            Catch ex As Exception
                markstrang_1_record_link = -1
                OnLoggValue("Missing " + markstrang_1_module_setting + " unable to initialize markstrang.")

            End Try

            Try
                ' Markstrang 2 mirrors markstrang 1 with its own setting names and its own mapping
                ' array.
                markstrang_2_size = CInt(ModuleSettings(markstrang_2_size_module_setting))
                ReDim markstrang_2_mapping(markstrang_2_size)

            Catch ex As Exception
                markstrang_2_size = 15
                OnLoggValue("Missing " + markstrang_2_size_module_setting + ". Will use default size of " + markstrang_2_size.ToString() + ".")
            End Try
            Try
                markstrang_2_max_size = CInt(ModuleSettings(markstrang_2_max_size_moduel_setting))
            Catch ex As Exception
                markstrang_2_max_size = 250
                OnLoggValue("Missing " + markstrang_2_max_size_moduel_setting + ". Will use default size of " + markstrang_2_max_size.ToString() + ".")
            End Try

            For nDx As Integer = 0 To markstrang_2_mapping.Length - 1
                Try
                    markstrang_2_mapping(nDx) = CInt(ModuleSettings(markstrang_2_index_module_setting + nDx.ToString))
                Catch ex As Exception
                    markstrang_2_mapping(nDx) = -1
                    OnLoggValue("Missing markstrang index " + nDx.ToString + ", markstrang will be incomplete.")
                End Try
            Next

            Try
                markstrang_2_record_link = CInt(ModuleSettings(markstrang_2_module_setting))

            Catch ex As Exception
                markstrang_2_record_link = -1
                OnLoggValue("Missing " + markstrang_2_module_setting + " unable to initialize markstrang.")

            End Try

            ' A missing or empty path makes WriteToExecutableFile return True without running
            ' anything, so the pass continues.
            Try
                path_to_executable = ModuleSettings(path_to_executable_module_setting)
            Catch ex As Exception
                path_to_executable = ""
                OnLoggValue("Missing path_to_executeable, no executable will be executed.")
            End Try
            If Not String.IsNullOrEmpty(path_to_executable) Then
                OnLoggValue("path_to_executeable: " + path_to_executable)
            End If

            Try
                ' Every slot is reset to -1 first, so a mapping removed from the settings does not
                ' keep a value from an earlier reload. Only keys that exist are read, and a
                ' non-numeric one is logged and stays -1.
                For nDx As Integer = 0 To executable_input_data_mapping.Length - 1
                    executable_input_data_mapping(nDx) = -1
                Next

                For nDx As Integer = 0 To executable_input_data_mapping.Length - 1

                    If ModuleSettings.ContainsKey(executable_input_data_mapping_module_setting & "_" & nDx.ToString) Then
                        Try
                            executable_input_data_mapping(nDx) = CInt(ModuleSettings(executable_input_data_mapping_module_setting & "_" & nDx.ToString))
                        Catch ex As Exception
                            OnLoggValue(executable_input_data_mapping_module_setting & "_" & nDx.ToString + " is not a valid integer [" + ModuleSettings(executable_input_data_mapping_module_setting & "_" & nDx.ToString) + "].")
                            executable_input_data_mapping(nDx) = -1
                        End Try
                    End If
                Next
            Catch ex As Exception
                OnLoggValue("Error when parsing executable input data mapping. Message: " & ex.Message)
            End Try

            Try
                ' Unlike a missing path, a missing camera position makes the executable step
                ' return False whenever the run flag asks for a run.
                executable_camera_position = ModuleSettings(executable_camera_position_module_setting)
            Catch ex As Exception
                OnLoggValue("No " + executable_camera_position_module_setting + " set.")
                executable_camera_position = ""
            End Try

            If Not String.IsNullOrEmpty(executable_camera_position) Then
                OnLoggValue("executable_camera_position: " + executable_camera_position)
            End If


            Try
                ' -1 here means the run flag cannot be checked, and WriteToExecutableFile then
                ' skips the executable and returns True.
                perform_executable_record_no = CInt(ModuleSettings(perform_executable_record_no_module_setting))
            Catch ex As Exception
                OnLoggValue("No " + perform_executable_record_no_module_setting + " set. ")
                perform_executable_record_no = -1
            End Try

            If perform_executable_record_no <> -1 Then
                OnLoggValue(perform_executable_record_no_module_setting + " set to " + perform_executable_record_no.ToString())
            End If



            ' Cleared before refilling so repeated reloads don't add the same folder twice. The
            ' keys are flasher_folder1 to flasher_folder10 with no separator, and gaps in the
            ' numbering are allowed.
            listFlasherFolders.Clear()
            For nDx As Integer = 1 To 10

                Try
                    If ModuleSettings.ContainsKey(flasher_folder_module_setting + nDx.ToString) Then
                        OnLoggValue("Setting for " + flasher_folder_module_setting + nDx.ToString + ": " + ModuleSettings(flasher_folder_module_setting + nDx.ToString))
                        listFlasherFolders.Add(ModuleSettings(flasher_folder_module_setting + nDx.ToString))
                    End If
                Catch ex As Exception
                    OnLoggValue("Exception when getting setting " + flasher_folder_module_setting + nDx.ToString + ", message: " + ex.Message)

                End Try
            Next

            Try
                ' Source folders for the program and data hex files. If either one is empty,
                ' CopyFiles fails whenever flasher folders are configured.
                flasher_prog_folder = ModuleSettings(flasher_prog_folder_module_setting)
                OnLoggValue(flasher_prog_folder_module_setting + " set to " + flasher_prog_folder)
            Catch ex As Exception
                flasher_prog_folder = ""
                OnLoggValue(flasher_prog_folder_module_setting + " not provided. Unable to perform flash operations")
            End Try

            Try
                flasher_data_folder = ModuleSettings(flasher_data_folder_module_setting)
                OnLoggValue(flasher_data_folder_module_setting + " set to " + flasher_data_folder)
            Catch ex As Exception
                flasher_data_folder = ""
                OnLoggValue(flasher_data_folder_module_setting + " not provided. Unable to perform flash operations")
            End Try

            Try
                ' -1 is never a key in dictRecipe, so a missing setting here makes CopyFiles fail
                ' at the file name lookup.
                flasher_prog_file_name_property_link = CInt(ModuleSettings(flasher_prog_file_name_property_link_module_setting))
            Catch ex As Exception
                flasher_prog_file_name_property_link = - 1
                OnLoggValue(flasher_prog_file_name_property_link_module_setting + " not provided. Unable to perform flash operations.")
            End Try
            Try
                flasher_data_file_name_property_link = CInt(ModuleSettings(flasher_data_file_name_property_link_module_setting))
            Catch ex As Exception
                flasher_data_file_name_property_link = - 1
                OnLoggValue(flasher_data_file_name_property_link_module_setting + " not provided. Unable to perform flash operations.")
            End Try

            OnLoggValue("------------------End load settings------------------------")
        End If




    End Sub

    ''' <summary>
    ''' Drives an external executable through four calls in order (stop, select of a fixed default
    ''' program, select of the main program with recipe arguments, startonly) and checks each output
    ''' against an exact success text, ignoring case and outer spaces. Any mismatch or exception
    ''' returns False, and DoWork then reports no recipe found. A missing path, record number or
    ''' process value, or a run flag that reads True, returns True so the pass goes on without
    ''' running anything.
    ''' </summary>
    Private Function WriteToExecutableFile() As Boolean
        If Not String.IsNullOrEmpty(path_to_executable) Then
            If perform_executable_record_no >= 0 Then
                If dictProcess_parameters.ContainsKey(perform_executable_record_no) Then
                    Dim perform_executeable As Boolean
                    Try
                        ' The flag is inverted: the executable runs when the process value
                        ' converts to False. A value that cannot be converted means no run.
                        perform_executeable = Not CBool(dictProcess_parameters(perform_executable_record_no).vtqItem.Value)
                    Catch ex As Exception
                        perform_executeable = False
                    End Try
                    If perform_executeable Then
                        If Not String.IsNullOrEmpty(executable_camera_position) Then
                            Try
                                Dim psi As System.Diagnostics.ProcessStartInfo
                                Dim strResponse As String
                                Dim exe_file As String = path_to_executable
                                psi = New System.Diagnostics.ProcessStartInfo()
                                psi.FileName = exe_file
                                ' ExecuteFile blocks until the process exits, so each call starts
                                ' only after the one before it has reported success.
                                psi.Arguments = "stop"
                                psi.UseShellExecute = False
                                psi.RedirectStandardOutput = True

                                psi.CreateNoWindow = True
                                ' Runs the executable from its own folder, the same for all four
                                ' calls.
                                psi.WorkingDirectory = IO.Path.GetDirectoryName(psi.FileName)
                                OnLoggValue("Execute stop file.")
                                strResponse = ExecuteFile(psi)
                                OnLoggValue("Stop returned: " & strResponse)
                                ' Example: output " Stop Successful " passes. The "error" text
                                ' that ExecuteFile returns on an exception never matches, so that
                                ' counts as a failed step.
                                If strResponse.ToLower().Trim() <> "stop successful" Then
                                    OnLoggValue("Unable to stop robot")
                                    Return False
                                End If


                                'Select default
                                psi = New System.Diagnostics.ProcessStartInfo()
                                psi.FileName = exe_file
                                ' Fixed arguments that select the default program before the main
                                ' program is chosen.
                                psi.Arguments = "select 3 Default_Cam3 Default_Cam3"
                                psi.UseShellExecute = False
                                psi.RedirectStandardOutput = True

                                psi.CreateNoWindow = True
                                psi.WorkingDirectory = IO.Path.GetDirectoryName(psi.FileName)
                                OnLoggValue("Execute select default.")
                                strResponse = ExecuteFile(psi)
                                OnLoggValue("Select default returned: " & strResponse)
                                If strResponse.ToLower().Trim() <> "select successful" Then
                                    OnLoggValue("Unable to select default program on camera 3.")
                                    Return False
                                End If


                                ' The arguments are "select", the camera position, then each
                                ' mapped recipe value in slot order, with spaces between them.
                                ' Example: position "2", slot 0 mapped to 40 with dictRecipe(40) =
                                ' "ProgA", all other slots -1, gives "select 2 ProgA". A value
                                ' that contains spaces becomes several arguments, because values
                                ' are not quoted.
                                Dim strArguments As String = "select " & executable_camera_position
                                For nDx As Integer = 0 To executable_input_data_mapping.Length - 1

                                    If nDx >= 0 Then
                                        ' Slots left at -1 add nothing, because GetRecipeList
                                        ' never stores key -1 in dictRecipe.
                                        If dictRecipe.ContainsKey(executable_input_data_mapping(nDx)) Then
                                            OnLoggValue("Add parameter " & nDx.ToString & " to executeable. Value: " & dictRecipe(executable_input_data_mapping(nDx)))
                                            strArguments += " " & dictRecipe(executable_input_data_mapping(nDx))
                                        End If
                                    End If
                                Next

                                'Select main program 
                                psi = New System.Diagnostics.ProcessStartInfo()
                                psi.FileName = exe_file
                                psi.Arguments = strArguments
                                psi.UseShellExecute = False
                                psi.RedirectStandardOutput = True

                                psi.CreateNoWindow = True
                                psi.WorkingDirectory = IO.Path.GetDirectoryName(psi.FileName)
                                OnLoggValue("Execute select.")
                                strResponse = ExecuteFile(psi)
                                OnLoggValue("Select returned: " & strResponse)
                                ' The main select is checked against the same success text as the
                                ' default select.
                                If strResponse.ToLower().Trim() <> "select successful" Then
                                    OnLoggValue("Unable to select main program.")
                                    Return False
                                End If
                                
                                'Start the robot
                                psi = New System.Diagnostics.ProcessStartInfo()
                                psi.FileName = exe_file
                                ' startonly runs only after both selects succeeded; its output
                                ' must read "startonly successful".
                                psi.Arguments = "startonly"
                                psi.UseShellExecute = False
                                psi.RedirectStandardOutput = True

                                psi.CreateNoWindow = True
                                psi.WorkingDirectory = IO.Path.GetDirectoryName(psi.FileName)
                                OnLoggValue("Execute start file.")
                                strResponse = ExecuteFile(psi)
                                OnLoggValue("Start returned: " & strResponse)
                                If strResponse.ToLower().Trim() <> "startonly successful" Then
                                    OnLoggValue("Unable to start robot.")
                                    Return False
                                End If

                                ' Reached only when all four calls reported success.
                                Return True
                            Catch ex As Exception
                                OnLoggValue("Exception in WriteToExecutableFile - Message: " & ex.Message)

                            End Try
                            ' Reached after an exception in any of the four calls; the exception
                            ' has already been logged.
                            Return False
                        Else
                            OnLoggValue("executeable_camera_position is missing.")
                            Return False
                        End If
                    Else
                        OnLoggValue("Run executable is false.")
                        Return True
                    End If
                Else
                    OnLoggValue("Unable to find process value " & perform_executable_record_no.ToString & ". Unable to verify if exectuable should run or not. Executable will not run.")
                    Return True
                End If
            Else
                OnLoggValue("No perform_executable_record_no set. Unable to verify if executable should be run. No executable will run.")
                Return True
            End If

        Else
            OnLoggValue("No path_to_executable set. Skip write to executable.")

        End If
        Return True
    End Function
    ''' <summary>
    ''' Starts a process from the given start info, reads the redirected standard output line by
    ''' line to the end of the stream, then waits for exit and returns the collected text. Reading
    ''' all output before WaitForExit keeps a full output buffer from blocking the child process. On
    ''' any exception it logs and returns "error", which callers treat as a failed step.
    ''' </summary>
    Private Function ExecuteFile(ByVal psi As System.Diagnostics.ProcessStartInfo) As String
        Try
            OnLoggValue("Start .exe-file: " & psi.FileName & " with arguments " & psi.Arguments)
            Using process As System.Diagnostics.Process = New System.Diagnostics.Process()

            process.StartInfo = psi
            process.Start()

            OnLoggValue(".exe file started as new process")
            Dim strOutput As String = ""
            While Not process.StandardOutput.EndOfStream
                ' Lines are joined with no line breaks, so a two-line output "a" and "b" returns
                ' "ab". The log shows the running total after each line.
                strOutput &= process.StandardOutput.ReadLine()
                OnLoggValue("Output:" & strOutput)
            End While
            ' The process is disposed when the Using block is left, including on the Return just
            ' below.
            process.WaitForExit()
            Return strOutput
            End Using

        Catch ex As Exception
            OnLoggValue("Exception in ExecuteFile - Message: " & ex.Message)
        End Try
        Return "error"
    End Function

    ''' <summary>
    ''' Resets the order fields, then runs the chain only while IsFlagSet sees the handshake.
    ''' Failures in GetRecipeList, WriteToExecutableFile and CopyFiles set the VB event to
    ''' NO_RECIPE_FOUND. Failures in GetMachine, GetPart, WriteRecipe and WriteConstants are only
    ''' logged and leave the VB event at READY, so the next pass repeats the attempt while the PLC
    ''' still requests a recipe.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        MyBase.DoWork(sender, e)


        ' part_description and card_good_qty are not reset here. GetPart overwrites them whenever
        ' it succeeds, and they are read only after that.
        part_no = ""
        machine_id = ""
        card_no = ""
        work_order_no = ""
        p_order = -1
        op_number = -1
        work_order_qty = -1
        start_time = Nothing

        ' When the handshake is not in place the pass ends here without logging anything.
        If IsFlagSet() Then
            If GetMachine(machine_id) Then
                If GetPart(part_no, machine_id) Then
                    ' GetRecipeList also fills dictRecipe, which WriteConstants,
                    ' WriteToExecutableFile and CopyFiles read later.
                    If GetRecipeList(machine_id, part_no) Then
                        If WriteRecipe() Then
                            ' WriteConstants must come after GetRecipeList because it resolves the
                            ' date code inside dictRecipe and builds the markstrangs from it.
                            If WriteConstants() Then
                                If WriteToExecutableFile() Then
                                    If CopyFiles() Then
                                        ' The flags are written last, so the PLC sees RECIPE_SENT
                                        ' only after the recipe, order values, executable run and
                                        ' file copies are finished.
                                        If WriteFlags() Then
                                            OnLoggValue("Recipe written. Waiting for 5 seconds")
                                            ' Holds this pass for five seconds after the flags are
                                            ' written.
                                            Thread.Sleep(5000)
                                        Else
                                            OnLoggValue("Unable to write flags.")
                                        End If

                                    Else
                                        ' A flasher copy failure is reported to the PLC with the
                                        ' same code as a missing recipe.
                                        If Not WriteOPCFlag(VB_EVENT_NO_RECIPE_FOUND) Then
                                            OnLoggValue("Unable to set VB_Event to " + VB_EVENT_NO_RECIPE_FOUND.ToString)
                                        End If
                                        OnLoggValue("Unable to get files for flasher. Unable to write the recipe.")
                                    End If

                                Else
                                    If Not WriteOPCFlag(VB_EVENT_NO_RECIPE_FOUND) Then
                                        OnLoggValue("Unable to set VB_Event to " + VB_EVENT_NO_RECIPE_FOUND.ToString)
                                    End If

                                    OnLoggValue("Unable to write to the executable file. Unable to write the recipe.")
                                End If
                            Else
                                OnLoggValue("Unable to write all order bound values.")
                            End If
                        Else
                            OnLoggValue("Unable to write recipe for machine: " + machine_id + " and part_no: " + part_no)
                        End If
                    Else
                        OnLoggValue("No recipe found for machine: " + machine_id + " and part_no: " + part_no)
                        ' The code NO_RECIPE_FOUND makes IsFlagSet fail on later passes until the
                        ' VB event reads 0 again.
                        If Not WriteOPCFlag(VB_EVENT_NO_RECIPE_FOUND) Then
                            OnLoggValue("Unable to set VB_Event to " + VB_EVENT_NO_RECIPE_FOUND.ToString)
                        End If


                    End If
                Else
                    OnLoggValue("Unable to get part_no.")
                End If
            Else
                OnLoggValue("Unable to get machine.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the program and data hex files, named by two recipe values, from their source folders
    ''' into a Hex subfolder of each flasher folder. The copies are renamed after part_no and
    ''' replace any existing files. Returns True at once when no flasher folders are configured;
    ''' otherwise a missing folder setting, recipe value, empty name or source file returns False
    ''' before anything is copied.
    ''' </summary>
    Private Function CopyFiles() As Boolean
        Try
            If listFlasherFolders.Count = 0 Then
                Return True
            End If
            If String.IsNullOrEmpty(flasher_data_folder) Or String.IsNullOrEmpty(flasher_prog_folder) Then
                OnLoggValue("Unable to copy files. Flasher data or program location are missing.")
                Return False
            End If
            If dictRecipe.Count = 0 Then
                OnLoggValue("No recipe parameters found. Unable to copy files")
                Return False
            End If

            Dim progFileName As String
            Dim dataFileName As String
            Dim hexFolder As String = "Hex"
            ' The data file name is checked before the program file name. When a link is missing,
            ' the whole recipe is logged to help match the link numbers.
            If dictRecipe.ContainsKey(flasher_data_file_name_property_link) Then
                dataFileName = dictRecipe(flasher_data_file_name_property_link)
            Else
                OnLoggValue("Parameter " & flasher_data_file_name_property_link.ToString() & " does not exist in recipe. Unable to copy files.")
                OnLoggValue("Available in recipe: ")
                For Each kvp As KeyValuePair(Of Integer, String) In dictRecipe
                    OnLoggValue(kvp.Key.ToString() & ": " & kvp.Value)
                Next

                Return False
            End If
            If dictRecipe.ContainsKey(flasher_prog_file_name_property_link) Then
                progFileName = dictRecipe(flasher_prog_file_name_property_link)
            Else
                OnLoggValue("Parameter " & flasher_prog_file_name_property_link.ToString() & " does not exist in recipe. Unable to copy files.")
                OnLoggValue("Available in recipe: ")
                For Each kvp As KeyValuePair(Of Integer, String) In dictRecipe
                    OnLoggValue(kvp.Key.ToString() & ": " & kvp.Value)
                Next

                Return False
            End If
            If String.IsNullOrEmpty(progFileName) OrElse String.IsNullOrEmpty(dataFileName) Then
                OnLoggValue("Filename for prog file or data file is empty in recipe. Unable to copy files.")
                Return False
            End If
            ' The extension is compared ignoring case: "ABC" becomes "ABC.HEX", while "abc.hex" is
            ' left as it is.
            If Not progFileName.ToLower.EndsWith(".hex") Then
                progFileName += ".HEX"
            End If

            If Not dataFileName.ToLower.EndsWith(".hex") Then
                dataFileName += ".HEX"
            End If
            OnLoggValue("dataFileName: " + dataFileName)
            OnLoggValue("progFileName: " + progFileName)
            Dim dataFile As String = flasher_data_folder & System.IO.Path.DirectorySeparatorChar & dataFileName
            Dim progFile As String = flasher_prog_folder & System.IO.Path.DirectorySeparatorChar & progFileName
            OnLoggValue("dataFile: " + dataFile)
            OnLoggValue("progFile: " + progFile)

            ' Both source files are checked before the loop, so a missing one leaves every target
            ' untouched.
            If Not My.Computer.FileSystem.FileExists(progFile) Then
                OnLoggValue("File " & progFile & " does not exist.")
                Return False
            End If

            If Not My.Computer.FileSystem.FileExists(dataFile) Then
                OnLoggValue("File " & dataFile & " does not exist.")
                Return False
            End If

            ' Example: part_no "P1" copies to <folder>\Hex\P1_prog.hex and
            ' <folder>\Hex\P1_data.hex. An exception partway through leaves the folders already
            ' handled updated, and the catch returns False.
            For Each strFlasherFolder As String In listFlasherFolders
                My.Computer.FileSystem.CopyFile(progFile, strFlasherFolder & System.IO.Path.DirectorySeparatorChar & hexFolder & System.IO.Path.DirectorySeparatorChar & part_no & "_prog.hex", True)
                My.Computer.FileSystem.CopyFile(dataFile, strFlasherFolder & System.IO.Path.DirectorySeparatorChar & hexFolder & System.IO.Path.DirectorySeparatorChar & part_no & "_data.hex", True)
            Next
            Return True

        Catch ex As Exception
            OnLoggValue("Exception in CopyFiles, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Writes VALUE to the vb_event_link parameter and logs when the write fails. It indexes the
    ''' dictionary directly, so it relies on the check in IsFlagSet that vb_event_link exists, which
    ''' every DoWork path that calls it has passed.
    ''' </summary>
    Protected Function WriteOPCFlag(ByVal VALUE As Integer) As Boolean
        If Not WriteOpcValue(dictProcess_parameters(vb_event_link), VALUE) Then
            OnLoggValue("Unable to WriteFlags " & vb_event_link.ToString & " to " & VALUE.ToString)
        End If
        Return True
    End Function
    ''' <summary>
    ''' Sets wait_for_machine to 0 on the object_work_order row that matches the machine, card, work
    ''' order, company, part, p_order and op_number captured for this pass. Single quotes in text
    ''' values are doubled before the values go into the statement; p_order and op_number are
    ''' integers. The data set that comes back is not inspected, so True means only that no
    ''' exception was raised.
    ''' </summary>
    Protected Function WriteSQLFlag() As Boolean
        Try

            If Not bolWriteSqlFlags Then
                Return True

            End If

            Dim strSQLCommand As String

            strSQLCommand = "UPDATE object_work_order set wait_for_machine = 0 where machine_id = '" + Replace(machine_id, "'", "''") + "' and card_no = '" + Replace(card_no, "'", "''") + "' and work_order_no = '" + Replace(work_order_no, "'", "''") + "' and company_id = '" + Replace(StrCompany_id, "'", "''") + "' and part_no = '" + Replace(part_no, "'", "''") + "' and p_order = " + p_order.ToString + " and op_number = " + op_number.ToString
            ExecuteSqlQuery(strSQLCommand, connection_string, "", "NewDataTable", 15)
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - WriteSQLFlag, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Uses And rather than AndAlso, so the SQL flag is written even when the OPC flag call returns
    ''' False. A subclass can override it to change which flags are set.
    ''' </summary>
    Protected Overridable Function WriteFlags() As Boolean
        Return WriteOPCFlag(VB_EVENT_RECIPE_SENT) And WriteSQLFlag()
    End Function

    ''' <summary>
    ''' Reads the machine id from the PLC event parameter. An exception, such as a missing key, sets
    ''' the ByRef result to Nothing and returns False.
    ''' </summary>
    Private Function GetMachine(ByRef machine_id As String) As Boolean
        Try
            machine_id = dictProcess_parameters(plc_event_link).Machine_id
            If moduleName = "BELVOZARecipeOPCModule" Then
                OnLoggValue("Machine found " + machine_id)
            End If
            Return True
        Catch ex As Exception
            machine_id = Nothing
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Builds the markstrang as Chr(2), then for each mapping entry in array order the dictRecipe
    ''' value plus the divider, then Chr(3). An entry missing from dictRecipe, including -1, gives
    ''' an empty segment but still adds a divider. Example: mapping {5, -1, 7} with dictRecipe 5 =
    ''' "AB" and 7 = "C" gives Chr(2) &amp; "AB;;C;" &amp; Chr(3), 8 characters.
    ''' </summary>
    Private Function GetMarkStrang1() As String
        Dim strReturn As String
        Try
            Dim markstrang_part As String

            For Each mapping_part As Integer In markstrang_1_mapping
                Try
                    ' A missing key throws KeyNotFoundException, which is caught for this entry
                    ' alone so the rest of the string is still built.
                    markstrang_part = dictRecipe(mapping_part)
                Catch ex As Exception
                    markstrang_part = ""
                End Try
                ' The divider follows every segment, including the last, so the count of dividers
                ' always equals the mapping length.
                strReturn &= markstrang_part & markstrang_1_divider
            Next

            Return Chr(2) & strReturn & Chr(3)

        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - GetMarkStrang1, message: " + ex.Message)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Built the same way as GetMarkStrang1 but from markstrang_2_mapping, logging each mapping key
    ''' and the part it resolved to.
    ''' </summary>
    Private Function GetMarkStrang2() As String
        Dim strReturn As String
        Try
            Dim markstrang_part As String

            For Each mapping_part As Integer In markstrang_2_mapping
                Try
                    OnLoggValue("´Bulding markstrang2, mapping: " + mapping_part.ToString())
                    markstrang_part = dictRecipe(mapping_part)
                Catch ex As Exception
                    markstrang_part = ""
                End Try
                OnLoggValue("´Bulding markstrang2, markstrang_part: " + markstrang_part)

                strReturn &= markstrang_part & markstrang_2_divider
            Next

            Return Chr(2) & strReturn & Chr(3)

        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - GetMarkStrang2, message: " + ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Turns the recipe's date-code selector into a code. "1" gives the current year's code from
    ''' the standard date-code table plus the day of the year padded to three digits. "2" gives the
    ''' code for the current year and month from the second table, and anything else gives "----".
    ''' Null or empty input returns Nothing, and so does an exception.
    ''' </summary>
    Private Function GetDateCode(ByVal code As String) As String

        Try
            If String.IsNullOrEmpty(code) Then Return Nothing
            Dim return_code, juldate As String
            Dim strSQLCommand As String
            Dim ds As DataSet
            ' Trim makes " 1 " select the same case as "1".
            Select Case code.Trim
                Case "1"
                    ' Year and month are compared as text, and single quotes in the company id are
                    ' doubled.
                    strSQLCommand = "select code from object_belvoza_recipe_standard_date_code where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and year = '" & Now.Year & "'"
                    ds = ExecuteSqlQuery(strSQLCommand, connection_string, "", "NewDataTable", 15)
                    If ds_is_valid(ds) Then
                        ' A missing row or a DBNull code gives an empty prefix instead of an
                        ' error.
                        return_code = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("code")), "", ds.Tables(0).Rows(0).Item("code"))
                    Else
                        return_code = ""
                    End If

                    ' Example: day 7 becomes "007", day 45 becomes "045", and day 200 stays "200".
                    ' With table code "K", day 45 gives "K045", and with no row it gives "045".
                    juldate = Now.DayOfYear
                    If juldate.Length = 1 Then juldate = "00" + juldate
                    If juldate.Length = 2 Then juldate = "0" + juldate
                    return_code += juldate

                ' No day part is added for this selector; the result is just the table code.
                Case "2"
                    strSQLCommand = "select code from object_belvoza_recipe_bosch_date_code where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and year = '" & Now.Year & "' and month = '" & Now.Month & "'"
                    ds = ExecuteSqlQuery(strSQLCommand, connection_string, "", "NewDataTable", 15)
                    If ds_is_valid(ds) Then
                        return_code = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("code")), "", ds.Tables(0).Rows(0).Item("code"))
                    Else
                        return_code = ""
                    End If

                Case Else
                    return_code = "----"
            End Select

            Return return_code

        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - GetDateCode, message: " + ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes the order values after the recipe: work order number, part number, part description
    ''' and remaining quantity. It then resolves the date code, builds and writes both markstrangs,
    ''' and writes their character counts last. Every step is attempted even after an earlier one
    ''' fails, and bolReturn keeps the first False. Values for hex-string parameters go through
    ''' StringToASCIIHex with the configured field length; other values are written as they are.
    ''' </summary>
    Protected Overridable Function WriteConstants() As Boolean
        Dim e1 As Exception
        Dim bolWrite As Boolean
        Try
            Dim bolReturn As Boolean = True

            If work_order_number_link <> -1 Then
                If dictProcess_parameters.ContainsKey(work_order_number_link) Then

                    ' The subscription type of the target parameter decides the format:
                    ' fixed-length hex for hex-string parameters, plain text otherwise.
                    If dictProcess_parameters(work_order_number_link).Subscription_type = ProcessParameter.SUBSCRIPTION_TYPE_HEX_STRING Then
                        bolWrite = WriteOpcValue(dictProcess_parameters(work_order_number_link), StringToASCIIHex(work_order_no, work_order_number_field_length), 10, e1)
                    Else
                        bolWrite = WriteOpcValue(dictProcess_parameters(work_order_number_link), work_order_no, 10, e1)
                    End If
                Else
                    OnLoggValue("Unable to write work_order_number, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write work_order_number, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set work_order_number no.")
                ' e1 is passed to each write and logged here whenever it holds an exception.
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If

            If bolReturn Then bolReturn = bolWrite
            If bo <> -1 Then
                If dictProcess_parameters.ContainsKey(bo) Then
                    If dictProcess_parameters(bo).Subscription_type = ProcessParameter.SUBSCRIPTION_TYPE_HEX_STRING Then
                        bolWrite = WriteOpcValue(dictProcess_parameters(bo), StringToASCIIHex(part_no, part_no_field_length), 10, e1)
                    Else
                        bolWrite = WriteOpcValue(dictProcess_parameters(bo), part_no, 10, e1)
                    End If
                Else
                    OnLoggValue("Unable to write part no, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write part no, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set part no.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If


            If bolReturn Then bolReturn = bolWrite
            ' The part description is always written as plain text, with no hex conversion.
            If part_description_link <> -1 Then
                If dictProcess_parameters.ContainsKey(part_description_link) Then
                    bolWrite = WriteOpcValue(dictProcess_parameters(part_description_link), part_description, 10, e1)
                Else
                    OnLoggValue("Unable to write part description, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write part description, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set part description.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If

            If bolReturn Then bolReturn = bolWrite
            If work_order_quantity_link <> -1 Then
                If dictProcess_parameters.ContainsKey(work_order_quantity_link) Then
                    ' Example: work_order_qty 100 and card_good_qty 37 send 63, while
                    ' card_good_qty 120 sends 0 instead of -20.
                    Dim remaining_quantity As Integer = work_order_qty - card_good_qty
                    OnLoggValue("work_order_qty: " + work_order_qty.ToString() + ", card_good_qty: " + card_good_qty.ToString + ", remaining_quantity: " + remaining_quantity.ToString())

                    If remaining_quantity > 0 Then
                        bolWrite = WriteOpcValue(dictProcess_parameters(work_order_quantity_link), remaining_quantity, 10, e1)
                    Else
                        OnLoggValue("Remaining quantity is <= 0. Sending 0 as remaining quantity.")
                        bolWrite = WriteOpcValue(dictProcess_parameters(work_order_quantity_link), 0, 10, e1)
                    End If

                Else
                    OnLoggValue("Unable to write work order quantity, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write work order quantity, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set work order quantity.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If
            End If

            If bolReturn Then bolReturn = bolWrite

            ' The date-code entry in dictRecipe is replaced in place rather than written to a
            ' process parameter. This must happen before the markstrangs are built, so that a
            ' segment mapped to date_code_link carries the resolved code. An empty selector
            ' defaults to "1".
            If date_code_link <> -1 Then
                If dictRecipe.ContainsKey(date_code_link) Then
                    Dim start_code As String = dictRecipe(date_code_link)
                    If String.IsNullOrEmpty(start_code) Then start_code = "1"
                    dictRecipe(date_code_link) = GetDateCode(start_code)
                Else
                    OnLoggValue("Unable to write start_code, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write start_code, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set start_date.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If
            End If

            If bolReturn Then bolReturn = bolWrite
            ' The count is reset first so a skipped or empty markstrang reports 0. The length
            ' includes the two framing characters: 8 for Chr(2) & "AB;;C;" & Chr(3).
            markstrang_1_number_of_characters = 0
            If markstrang_1_record_link <> -1 Then
                If dictProcess_parameters.ContainsKey(markstrang_1_record_link) Then
                    Dim strMarkStrang As String = GetMarkStrang1()
                    OnLoggValue("Markstrang: " + strMarkStrang)

                    If Not String.IsNullOrEmpty(strMarkStrang) Then
                        markstrang_1_number_of_characters = strMarkStrang.Length

                        If dictProcess_parameters(markstrang_1_record_link).Subscription_type = ProcessParameter.SUBSCRIPTION_TYPE_HEX_STRING Then
                            ' The max size is the field length for the hex conversion; it defaults
                            ' to 250.
                            bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_1_record_link), StringToASCIIHex(strMarkStrang, markstrang_1_max_size), 10, e1)
                        Else
                            bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_1_record_link), strMarkStrang, 10, e1)
                        End If
                    Else
                        OnLoggValue("Unable to write markstrang, markstrang is empty.")
                    End If
                Else
                    OnLoggValue("Unable to write markstrang, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write markstrang, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set markstrang.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If

            If bolReturn Then bolReturn = bolWrite
            markstrang_2_number_of_characters = 0
            If markstrang_2_record_link <> -1 Then
                If dictProcess_parameters.ContainsKey(markstrang_2_record_link) Then
                    Dim strMarkStrang As String = GetMarkStrang2()
                    OnLoggValue("Markstrang2: " + strMarkStrang)

                    If Not String.IsNullOrEmpty(strMarkStrang) Then
                        markstrang_2_number_of_characters = strMarkStrang.Length
                        If dictProcess_parameters(markstrang_2_record_link).Subscription_type = ProcessParameter.SUBSCRIPTION_TYPE_HEX_STRING Then
                            bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_2_record_link), StringToASCIIHex(strMarkStrang, markstrang_2_max_size), 10, e1)
                        Else
                            bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_2_record_link), strMarkStrang, 10, e1)

                        End If
                    Else
                        OnLoggValue("Unable to write markstrang2, markstrang is empty.")
                    End If

                Else
                    OnLoggValue("Unable to write markstrang2, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write markstrang2, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set markstrang2.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If


            If bolReturn Then bolReturn = bolWrite

            ' The counts are written after both markstrangs because those steps set them.
            If markstrang_1_number_of_characters_link <> -1 Then
                If dictProcess_parameters.ContainsKey(markstrang_1_number_of_characters_link) Then
                    bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_1_number_of_characters_link), markstrang_1_number_of_characters, 10, e1)
                Else
                    OnLoggValue("Unable to write number of characters, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write number of characters, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set number of characters.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If


            If bolReturn Then bolReturn = bolWrite
            If markstrang_2_number_of_characters_link <> -1 Then
                If dictProcess_parameters.ContainsKey(markstrang_2_number_of_characters_link) Then
                    bolWrite = WriteOpcValue(dictProcess_parameters(markstrang_2_number_of_characters_link), markstrang_2_number_of_characters, 10, e1)
                Else
                    OnLoggValue("Unable to write number of characters, process parameter does not exist.")
                End If
            Else
                OnLoggValue("Unable to write number of characters, link is not initialized.")
            End If

            If Not bolWrite Then
                OnLoggValue("Unable to set number of characters.")
                If e1 IsNot Nothing Then
                    OnLoggValue("Latest exception " + e1.Message)
                End If

            End If


            If bolReturn Then bolReturn = bolWrite
            Return bolReturn
        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - WriteConstants, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Passes the company and machine to objws and reads the first row of the result. A row with a
    ''' non-null part_no fills the ByRef part_no and the order fields. Any other column that is
    ''' DBNull or cannot be converted throws into the outer catch, which returns False with the
    ''' fields partly filled. A subclass can override it to fetch the order another way.
    ''' </summary>
    Protected Overridable Function GetPart(ByRef part_no As String, ByVal machine_id As String) As Boolean
        Try

            Dim ds As DataSet = objws.fensavo_get_next_order_waiting_for_machine(StrCompany_id, StrCompany_key, machine_id)
            If ds_is_valid(ds) Then

                If Not IsDBNull(ds.Tables(0).Rows(0).Item("part_no")) Then
                    part_no = ds.Tables(0).Rows(0).Item("part_no")
                    part_description = ds.Tables(0).Rows(0).Item("part_description")
                    work_order_no = ds.Tables(0).Rows(0).Item("work_order_no")
                    p_order = ds.Tables(0).Rows(0).Item("p_order")
                    card_no = ds.Tables(0).Rows(0).Item("card_no")
                    op_number = ds.Tables(0).Rows(0).Item("op_number")
                    work_order_qty = ds.Tables(0).Rows(0).Item("work_order_qty")
                    Try
                        ' card_good_qty alone falls back to 0 when it cannot be read, so the
                        ' remaining quantity then equals work_order_qty.
                        card_good_qty = ds.Tables(0).Rows(0).Item("card_good_qty")
                        OnLoggValue("BELVOZARecipeModule - GetPart, card_good_qty = " & card_good_qty.ToString)
                    Catch ex As Exception
                        card_good_qty = 0
                        OnLoggValue("Exception in BELVOZARecipeModule - GetPart, when reading card_good_qty. Message: " + ex.Message)

                    End Try

                    start_time = ds.Tables(0).Rows(0).Item("start_time")

                    Return True
                End If

            End If

        Catch ex As Exception
            OnLoggValue("Exception in BELVOZARecipeModule - GetPart, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True only when both halves of the handshake are in place: the PLC event reads
    ''' NEW_RECIPE (1) and the VB event reads READY_FOR_RECIPE (0). Each link must be configured,
    ''' present in the dictionary and have a vtqItem. Once a pass writes 1 or 2 to the VB event,
    ''' this returns False until the VB event reads 0 again.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        If plc_event_link = -1 Then Return False
        If Not dictProcess_parameters.ContainsKey(plc_event_link) Then Return False
        If dictProcess_parameters(plc_event_link).vtqItem Is Nothing Then Return False
        If dictProcess_parameters(plc_event_link).vtqItem.Value <> PLC_EVENT_NEW_RECIPE Then Return False
        If vb_event_link = -1 Then Return False
        If Not dictProcess_parameters.ContainsKey(vb_event_link) Then Return False
        If dictProcess_parameters(vb_event_link).vtqItem Is Nothing Then Return False
        If dictProcess_parameters(vb_event_link).vtqItem.Value <> VB_EVENT_READY_FOR_RECIPE Then Return False
        Return True

    End Function

    ''' <summary>
    ''' Clears the previous recipe, then goes through each machine-settings row returned for the
    ''' machine and part. For each row it applies the group filter, stores the value in dictRecipe
    ''' under property_record_link, and queues an OPC write under property_opc_record_link. Rows
    ''' that have only a property link feed dictRecipe but add no write. Returns True only when at
    ''' least one write is queued after AfterRecipeLoaded has run.
    ''' </summary>
    Private Function GetRecipeList(ByVal machine_id As String, ByVal part_no As String) As Boolean
        Try
            lstWriteRecipes.Clear()
            dictRecipe.Clear()
            Dim ds As DataSet = modShared.objws.fensavo_get_machine_settings_machine_view(StrCompany_id, StrCompany_key, machine_id, -1, part_no, False)
            If ds_is_valid(ds) Then

                For Each dr As DataRow In ds.Tables(0).Rows
                    ' DBNull columns become Nothing, -1, 0 or an empty group. A -1 disables the
                    ' matching store, and a 0 is passed on as the hex field length.
                    Dim value As Object = IIf(IsDBNull(dr.Item("property_set_value")), Nothing, dr.Item("property_set_value"))
                    Dim opc_process_value_record_link As Integer = IIf(IsDBNull(dr.Item("property_opc_record_link")), -1, dr.Item("property_opc_record_link"))
                    Dim opc_process_value_field_length As Integer = IIf(IsDBNull(dr.Item("field_length")), 0, dr.Item("field_length"))
                    Dim recipe_property_group As String = IIf(IsDBNull(dr.Item("group_description")), "", dr.Item("group_description"))
                    Dim recipe_property_record_link As Integer = IIf(IsDBNull(dr.Item("property_record_link")), -1, dr.Item("property_record_link"))
                    Dim include As Boolean
                    ' With Inclusive False, a row whose group is empty is included unless an empty
                    ' string is in lstGroups.
                    If Inclusive Then
                        include = lstGroups.Contains(recipe_property_group)
                        If moduleName = "BELVOZARecipeOPCModule" Then
                            OnLoggValue("Include " & recipe_property_record_link & " = " & include.ToString())
                        End If
                    Else
                        include = Not lstGroups.Contains(recipe_property_group)
                    End If

                    If include Then
                        If recipe_property_record_link <> -1 Then
                            If Not dictRecipe.ContainsKey(recipe_property_record_link) Then
                                ' The value is stored before the hex conversion below, so
                                ' dictRecipe keeps the plain text. If a property link appears
                                ' twice, the first row wins.
                                dictRecipe.Add(recipe_property_record_link, value)
                            End If
                        End If
                        If opc_process_value_record_link <> -1 Then
                            If dictProcess_parameters.ContainsKey(opc_process_value_record_link) Then
                                If dictProcess_parameters(opc_process_value_record_link).Subscription_type = ProcessParameter.SUBSCRIPTION_TYPE_HEX_STRING Then
                                    If moduleName = "BELVOZARecipeOPCModule" Then
                                        OnLoggValue(recipe_property_record_link.ToString & " - Value before " & value)
                                    End If
                                    ' Only the queued write gets the converted value; the
                                    ' dictRecipe entry above keeps the original.
                                    value = StringToASCIIHex(value, opc_process_value_field_length)
                                    If moduleName = "BELVOZARecipeOPCModule" Then
                                        Try
                                            OnLoggValue(recipe_property_record_link.ToString & " - Value length after " + CType(value, Integer()).Length.ToString)
                                        Catch ex As Exception
                                            OnLoggValue(recipe_property_record_link.ToString & " - Value length after -")

                                        End Try
                                    End If
                                End If

                                ' Duplicate OPC links are not filtered out, so each matching row
                                ' adds its own write in row order.
                                lstWriteRecipes.Add(New RecipeWrite(opc_process_value_record_link, value))
                            Else
                                OnLoggValue("Unable to add " + opc_process_value_record_link.ToString + " to recipe list. Process parameter does not exist")
                            End If
                        End If
                    End If

                Next
                ' The hook receives the list ByRef before the count is checked, so a subclass can
                ' add or remove writes and change whether the recipe counts as found.
                AfterRecipeLoaded(lstWriteRecipes)


                Return lstWriteRecipes.Count > 0
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetRecipeList, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Hook for subclasses, called once per loaded recipe; it does nothing here.
    ''' </summary>
    Protected Overridable Sub AfterRecipeLoaded(ByRef lstWriteRecipes As List(Of RecipeWrite))

    End Sub

    ''' <summary>
    ''' Writes each queued value to its process parameter and keeps going after failures, so every
    ''' parameter gets an attempt; bolReturn becomes False at the first failed write. A link no
    ''' longer in the dictionary is logged and skipped without changing the result. An empty list
    ''' returns True.
    ''' </summary>
    Private Function WriteRecipe() As Boolean
        Dim e1 As Exception
        Try
            Dim bolReturn As Boolean = True
            If moduleName = "BELVOZARecipeOPCModule" Or moduleName = "BELVOZARecipeSemiAutomaticModule" Then
                OnLoggValue("Writing " + lstWriteRecipes.Count.ToString + " recipes")
            End If
            For Each objWrite As RecipeWrite In lstWriteRecipes
                If dictProcess_parameters.ContainsKey(objWrite.ProcessValueRecordLink) Then
                    Dim bolWrite As Boolean = False
                    bolWrite = WriteOpcValue(dictProcess_parameters(objWrite.ProcessValueRecordLink), objWrite.Value, 10, e1)
                    If moduleName = "BELVOZARecipeSemiAutomaticModule" Then OnLoggValue(dictProcess_parameters(objWrite.ProcessValueRecordLink).Opc_item + " - " & objWrite.Value & " [" & IIf(bolWrite, "Success", "Failed") & "]")
                    If moduleName = "BELVOZARecipeOPCModule" Then OnLoggValue(dictProcess_parameters(objWrite.ProcessValueRecordLink).Opc_item + " -  [" & IIf(bolWrite, "Success", "Failed") & "]")
                    If Not bolWrite Then
                        ' Array values from the hex conversion are logged element by element so
                        ' the failed content can be seen.
                        If TypeOf objWrite.Value Is Integer() Then
                            OnLoggValue("Unable to write recipe " + objWrite.ProcessValueRecordLink.ToString + " and value: ")
                            For i As Integer = 0 To CType(objWrite.Value, Integer()).Length - 1
                                OnLoggValue("[" & i.ToString() & "] = " & CType(objWrite.Value, Integer())(i).ToString())
                            Next
                        Else
                            OnLoggValue("Unable to write recipe " + objWrite.ProcessValueRecordLink.ToString + " and value " & objWrite.Value)
                        End If

                        If e1 IsNot Nothing Then OnLoggValue("Most recent exeption: " + e1.Message)
                    End If
                    If bolReturn Then bolReturn = bolWrite
                Else
                    OnLoggValue("Unable to write recipe with link " & objWrite.ProcessValueRecordLink & ", the processparameter does not exist.")
                End If
            Next
            If moduleName = "BELVOZARecipeOPCModule" Then
                OnLoggValue("Recipe written:  " + bolReturn.ToString)
            End If
            Return bolReturn
        Catch ex As Exception
            OnLoggValue("Exception in WriteRecipe, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Pairs a process parameter link with the value to write. Value is either the recipe text or
    ''' the result of StringToASCIIHex.
    ''' </summary>
    Protected Class RecipeWrite
        Public ProcessValueRecordLink As Integer
        Public Value As Object

        Public Sub New(ProcessValueRecordLink As Integer, Value As Object)
            MyBase.New()
            Me.ProcessValueRecordLink = ProcessValueRecordLink
            Me.Value = Value
        End Sub
    End Class
End Class
