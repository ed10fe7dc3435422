/*
 * Entity row linking a title to the user keyed by Auser.
 */
namespace CMS
{
public class achievement
{

    public int Auser { get; set; }

    public string title { get; set; }

    public int id { get; set; }



    public virtual tbluser tbluser { get; set; }

}

}
