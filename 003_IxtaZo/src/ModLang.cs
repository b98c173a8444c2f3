namespace IxtaZo
{
    /// <summary>
    /// The interface text table in use (the French or English built-in table of ModLangDortaTro,
    /// or a language file loaded by ChangeLangue) and the one it replaced.
    /// </summary>
    internal static class ModLang
    {
        public static string[] TabLangCur0;

        public static string[] TabLangCur0Save;
    }
}
