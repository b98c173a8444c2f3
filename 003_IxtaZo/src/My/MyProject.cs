using Microsoft.VisualBasic.Devices;

namespace IxtaZo.My
{
    /// <summary>
    /// My.Computer for the C# files (the VB compiler supplies it in the VB parts).
    /// </summary>
    internal static class MyProject
    {
        private static readonly Computer computer = new Computer();

        internal static Computer Computer
        {
            get
            {
                return computer;
            }
        }
    }
}
