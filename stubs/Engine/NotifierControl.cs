// Stand-in for NotifierControl's NotifierInfo: the player only creates one.
namespace NotifierControl
{
    public class NotifierInfo { }
}
