/*
 * Maps a workflow's relative path to a new activity instance, which reflection creates from an
 * assembly and type name.
 */
using System;
using System.Activities;

namespace UiPath
{
    public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
    {
        public static Activity MapFilePathToActivity(string relativePath)
        {
            if (relativePath == "Main.xaml")
            {
                return (Activity)Activator.CreateInstance("Debugging Interface_Main", "Debugging_Interface.Main").Unwrap();
            }
            // Any other path, including null, yields null.
            return null;
        }
    }
}
