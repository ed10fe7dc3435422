/*
 * Entity row recording that user Auser attends conference, with attending_as holding the role.
 */
namespace CMS
{
public class attending
{

    public int Auser { get; set; }

    public int conference { get; set; }

    public int attending_as { get; set; }



    public virtual tblConference tblConference { get; set; }

    public virtual tbluser tbluser { get; set; }

}

}
