Imports System.IO
Partial Public Class Form_MainMenu
    Inherits Form


    ''' <summary>
    ''' Runs as the form's Load handler, once before the menu is first shown. All of its disk work
    ''' happens on the UI thread, so the menu appears only after every check and copy below has
    ''' finished. The steps run in a fixed order: set the caption, make sure the target folder
    ''' exists, copy each model script and Excel template that is not yet on disk, then hide the two
    ''' templates. Nothing here returns a value or reports which files were copied. The only lasting
    ''' result is the set of files in the folder.
    ''' </summary>
    Private Sub Form_MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caption is a literal and is assigned before any file work, so it is already set even
        ' when a later step throws. It is not read from the assembly information, so a new caption
        ' needs an edit here.
        Me.Text = "Sepp Models v1.0"

        ' Keep this call ahead of every File.Exists and WriteAllBytes below. All of them target
        ' MyDocuments\gamsdir\projdir and assume that folder is already in place when they run.
        FExists.GamsdirExists()

#Region "writing files"

        ' One flag is reused for every check and only ever holds the result for the path tested
        ' just before it. The MyDocuments path comes back without a trailing separator, which is
        ' why every path literal starts with a backslash. Any IO failure in these writes throws
        ' out of Load and leaves the later files in the list uncopied. The order of the blocks
        ' therefore decides which files exist after a partial run.
        Dim fileExists As Boolean

        'In the next parts it'll try to write the files on the specific folders, case isn't appropriated, there'll be something wrong
        'On the download of that files, should there be a better way to transfer them to the end-user

        'Long Term Model files
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_Co2Variations_GraphicalInterface.gms")

        ' The empty Then branch is how every block in this region skips. A file already on disk is
        ' kept exactly as it is, so local edits to a script survive restarts. A newer embedded
        ' copy also never replaces an older file on disk. Deleting the disk file is the only way
        ' to get the embedded version back.
        If fileExists = True Then
        Else
            ' The False argument means no append, so the new file holds exactly the resource
            ' bytes. In every block the file name on disk is spelled the same as the resource
            ' member it comes from. Keep the two in step when adding, renaming or removing a model
            ' script.
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_Co2Variations_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_Co2Variations_GraphicalInterface, False)
        End If

        ' GetFolderPath is called twice in each block, once for the check and once for the write,
        ' and both calls return the same folder during a run. The checked path and the written
        ' path can therefore differ only through their string literals. If an edit changed only
        ' one of them, the check would look for one name while the write produced another. The
        ' write would then run again on every start, overwriting its own earlier output.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_GraphicalInterface.gms")

        ' Comparing with True gives the same result as testing fileExists directly. File.Exists
        ' returns False rather than throwing when the path is invalid or the process may not read
        ' it. Such a case therefore takes the Else branch, and the problem shows up as an
        ' exception from WriteAllBytes instead.
        If fileExists = True Then
        Else
            ' WriteAllBytes takes a Byte array, so each resource member used in these writes is
            ' exposed as bytes. It goes to disk with no text encoding step in between, and the
            ' script on disk matches the embedded resource byte for byte.
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_GraphicalInterface, False)
        End If

        ' The check looks only at whether the file exists, not at its size or content. A zero-byte
        ' or cut-off file left by an interrupted earlier write counts as present. It is kept as it
        ' is on every later start.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_CO2_GraphicalInterface.gms")

        ' Windows paths are matched without regard to letter case. A file on disk whose name
        ' differs from this literal only in case is treated as present and is not replaced.
        If fileExists = True Then
        Else
            ' File.Exists tests for files only. If a directory already has this exact name, the
            ' check returns False and the write then throws, because the path is taken by the
            ' directory.
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_CO2_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_CO2_GraphicalInterface, False)
        End If

        ' Every long-term block reads from GAMSfiles_LM. The resource class is fixed per group, so
        ' moving a script into another group's resource class also means changing the class name
        ' in its write line.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            ' If GAMSfiles_LM has no member with this name the project does not compile, so a
            ' misspelt resource member is caught at build time. A misspelt path literal is not
            ' caught, and the file simply lands on disk under the wrong name.
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_GraphicalInterface, False)
        End If

        ' This block's path and resource member differ from the next block's only by the _CO2
        ' segment. The two are separate resources, checked and copied independently, so either one
        ' can be present while the other is rewritten.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_Offshore_CO2_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Offshore_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_Offshore_GraphicalInterface, False)
        End If

        ' In these long-term wind names the marker is written _CO2 in upper case, while the first
        ' long-term block uses Co2. Each literal must keep the exact spelling of its resource
        ' member, since that member is an identifier the compiler checks.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_Onshore_CO2_GraphicalInterface, False)
        End If

        ' Resources are not enumerated anywhere in this method; each file is named explicitly. A
        ' long-term script added to the resources reaches the disk only once a block like this one
        ' is added for it.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\LongTermModel_WindVariations_Onshore_GraphicalInterface.gms", My.Resources.GAMSfiles_LM.LongTermModel_WindVariations_Onshore_GraphicalInterface, False)
        End If

        'Short Term Model files
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_Co2Variation_GraphicalInterface.gms")

        ' Short-term scripts come from GAMSfiles_SM and spell the CO2 part Co2Variation, in the
        ' singular, where the first long-term block uses Co2Variations. A path built with the
        ' plural form would not match any short-term file written here.
        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_Co2Variation_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_Co2Variation_GraphicalInterface, False)
        End If

        ' This base short-term script has no segment between ShortTermModel and
        ' _GraphicalInterface. Its path is therefore a distinct name, not a prefix match, and it
        ' is checked on its own like every other block.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_GraphicalInterface, False)
        End If

        ' The simplified short-term scripts come in pairs, one with and one without Co2Variation
        ' just before _GraphicalInterface. Each half of a pair has its own check, so deleting one
        ' file brings back only that file on the next start.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_Co2Variation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_Co2Variation_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_Co2Variation_GraphicalInterface, False)
        End If

        ' The coefficients pair follows the same pattern: this block carries Co2Variation and the
        ' next block drops it. The resource members follow the path literals exactly.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_coefficients_Co2Variation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_coefficients_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_coefficients_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_coefficients_GraphicalInterface, False)
        End If

        ' The emissions_coefficients pair sits between the plain coefficients pair and the
        ' fuel_coefficients pair. The names are matched whole, so the shared _coefficients_ part
        ' does not make one file count as present for another.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_emissions_coefficients_Co2Variation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_emissions_coefficients_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_emissions_coefficients_GraphicalInterface, False)
        End If

        ' The fuel_coefficients pair is last before the plain simplified script. Its Co2Variation
        ' member is checked first, as in the other pairs.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_fuel_coefficients_Co2Variation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_fuel_coefficients_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_fuel_coefficients_GraphicalInterface, False)
        End If

        ' This is the last short-term block: the simplified script with no extra segment. Its
        ' Co2Variation partner is written earlier, right after the base short-term script.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\ShortTermModel_simplified_GraphicalInterface.gms", My.Resources.GAMSfiles_SM.ShortTermModel_simplified_GraphicalInterface, False)
        End If

        'Integrated Model files
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface.gms")

        ' Integrated scripts come from GAMSfiles_CM. This group has the most blocks, so a path and
        ' resource pair here is the easiest to let drift apart when editing by copy and paste.
        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_CoefficientsVariation_GraphicalInterface, False)
        End If

        ' In every week variant in this method, _week_ sits directly before _GraphicalInterface.
        ' Each week file is checked separately from its partner without _week_, so the two can be
        ' on disk in any combination.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        ' The Offshore, Onshore and OnshoreOffshore segments each come with a plain and a week
        ' block. The three are matched as whole names, so an existing Onshore file does not stand
        ' in for an OnshoreOffshore one.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_Offshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_Onshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variation_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        ' From here the integrated names switch to the plural Co2Variations and drop
        ' _CoefficientsVariation. The blocks above use the singular Co2Variation and always follow
        ' it with _CoefficientsVariation. Both spellings exist as separate resources in the same
        ' class.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_Offshore_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_Offshore_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_Onshore_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_Onshore_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_OnshoreOffshore_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_OnshoreOffshore_week_GraphicalInterface, False)
        End If

        ' This closes the plural Co2Variations run. Its last entry is the week variant with no
        ' location segment.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Co2Variations_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Co2Variations_week_GraphicalInterface, False)
        End If


        ' The blank line above only separates the groups visually. From here on the integrated
        ' names carry no CO2 segment, and the same check-then-copy pattern continues unchanged.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        ' The integrated script with no variant segment sits in the middle of the list rather than
        ' at its head. The sequence here follows the name order, not any dependency between the
        ' scripts.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Offshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Offshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Offshore_GraphicalInterface, False)
        End If

        ' In the Offshore run, the blocks without _CoefficientsVariation come after the blocks
        ' with it. The Onshore and OnshoreOffshore runs below use the same order.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Offshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Offshore_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Onshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Onshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Onshore_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_Onshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_Onshore_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_OnshoreOffshore_CoefficientsVariation_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_OnshoreOffshore_CoefficientsVariation_week_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_OnshoreOffshore_GraphicalInterface, False)
        End If

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_OnshoreOffshore_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_OnshoreOffshore_week_GraphicalInterface, False)
        End If

        ' This is the last script block. Every model script has now been checked or copied, and
        ' the Excel templates follow.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_week_GraphicalInterface.gms")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\IntegratedModel_week_GraphicalInterface.gms", My.Resources.GAMSfiles_CM.IntegratedModel_week_GraphicalInterface, False)
        End If

        'Excel files

        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Combinado.xlsx")

        ' The two Excel templates come from the Excelfiles resource class, separate from the
        ' script classes. They are written with the same check-then-copy rule as the scripts.
        If fileExists = True Then
        Else
            ' A template is written only while it is absent, and it is hidden further down.
            ' File.Exists still reports a hidden file as present, so a hidden template is never
            ' copied again. Opening a hidden file for overwrite fails in .NET, so this absent-file
            ' path is the only way the code here can write a template once it has been hidden.
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Combinado.xlsx", My.Resources.Excelfiles.Modelo_Combinado, False)
        End If

        ' This check follows the same rule for the long-term template. Once this block completes,
        ' both workbook paths exist, and the SetAttributes calls below depend on that.
        fileExists = File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx")

        If fileExists = True Then
        Else
            My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx", My.Resources.Excelfiles.Modelo_Longo_Prazo, False)
        End If

        ' This hides the template only after both Excel files have had their chance to be written.
        ' SetAttributes needs the file to exist, so moving these two calls above the writes would
        ' fail on a first run.
        Dim Combined As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Combinado.xlsx"
        ' Hidden replaces the file's whole attribute set, so any other flag on the template, such
        ' as ReadOnly, is cleared at the same time. This runs on every load, including when the
        ' template was already on disk. A template the user has unhidden is hidden again at the
        ' next start.
        File.SetAttributes(Combined, FileAttributes.Hidden)

        ' The path is rebuilt from the same pieces as the check above instead of being reused, so
        ' the two literals must stay identical. If they differed, SetAttributes would target a
        ' file that was never written and throw FileNotFoundException. Hidden only keeps the file
        ' out of normal directory listings; opening it by its full path for reading still works.
        Dim LongTerm As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\gamsdir\projdir\Modelo_Longo_Prazo.xlsx"
        ' As with the combined template, this runs on every load and resets any attribute the user
        ' has set on the long-term template to Hidden alone.
        File.SetAttributes(LongTerm, FileAttributes.Hidden)
#End Region
    End Sub

End Class
