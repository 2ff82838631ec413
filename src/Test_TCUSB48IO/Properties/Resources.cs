using System.Drawing;

namespace DemoTCUSB48IO.Properties
{
    /// <summary>
    /// The two 50x50 images that show an input on (green) or off (red), embedded from this folder.
    /// </summary>
    internal class Resources
    {
        internal static readonly Bitmap vert5050 = new Bitmap(typeof(Resources), "vert5050.png");
        internal static readonly Bitmap rouge5050 = new Bitmap(typeof(Resources), "rouge5050.png");
    }
}
