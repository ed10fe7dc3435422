// Namespace named by the usings of six model files (adminModel.cs, adminSigninModel.cs, ...); nothing in it is used.
namespace CMS.Assets
{
}
