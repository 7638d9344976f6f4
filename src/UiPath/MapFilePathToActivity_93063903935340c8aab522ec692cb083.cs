/*
 * Maps a workflow file path to a new activity instance, creating it at run time from an assembly
 * name and type name.
 */
namespace UiPath;

public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
{
    public static System.Activities.Activity MapFilePathToActivity(string relativePath)
    {
        // Matching uses exact, case-sensitive string equality.
        if (relativePath == "Main.xaml")
        {
            return (System.Activities.Activity)System.Activator.CreateInstance("BOT_EXTRACAO_DADOS_PLATAFORMA_Main", "BOT_EXTRACAO_DADOS_PLATAFORMA.Main").Unwrap();
        }
        if (relativePath == "makeForm.xaml")
        {
            return (System.Activities.Activity)System.Activator.CreateInstance("BOT_EXTRACAO_DADOS_PLATAFORMA_makeForm", "BOT_EXTRACAO_DADOS_PLATAFORMA.makeForm").Unwrap();
        }
        // Any other path, including null, returns null instead of throwing.
        return null;
    }
}
