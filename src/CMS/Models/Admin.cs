/*
 * Admin record linking an admin id and name to a user.
 */
namespace CMS.Models
{
public partial class Admin
{

    public int Id { get; set; }

    public int UID { get; set; }

    public string Name { get; set; }

    public virtual User User { get; set; }

}

}
