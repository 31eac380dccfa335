namespace Colors.Properties
{
    /// <summary>
    /// The bitmaps of Properties/Resources.resx, read by Form1's designer.
    /// </summary>
    internal class Resources
    {
        private static System.Resources.ResourceManager resourceMan;

        internal static System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                {
                    resourceMan = new System.Resources.ResourceManager("Colors.Properties.Resources", typeof(Resources).Assembly);
                }
                return resourceMan;
            }
        }

        internal static System.Drawing.Bitmap background_transparent
        {
            get { return (System.Drawing.Bitmap)ResourceManager.GetObject("background_transparent"); }
        }
    }
}
