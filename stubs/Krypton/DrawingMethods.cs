// Stand-in for AC.ExtendedRenderer's DrawingMethods: only the CornerType enum the player's designer names.
namespace AC.ExtendedRenderer.Toolkit.Drawing
{
    public static class DrawingMethods
    {
        public enum CornerType { All }
    }
}
