using System.CodeDom.Compiler;
using System.Diagnostics;
using System.Drawing;
using System.Resources;
using System.Runtime.CompilerServices;

namespace プロジェクト例_着陸_.My.Resources
{
    [GeneratedCode("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), DebuggerNonUserCode(), CompilerGenerated()]
    internal class Resources
    {
        static ResourceManager resourceMan;

        internal static ResourceManager ResourceManager
        {
            get
            {
                if (ReferenceEquals(resourceMan, null))
                {
                    resourceMan = new ResourceManager("プロジェクト例_着陸_.My.Resources.Resources", typeof(Resources).Assembly);
                }

                return resourceMan;
            }
        }

        internal static Bitmap 宇宙
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("宇宙");
            }
        }

        internal static Bitmap 着陸船
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("着陸船");
            }
        }

        internal static Bitmap 爆発
        {
            get
            {
                return (Bitmap)ResourceManager.GetObject("爆発");
            }
        }
    }
}
