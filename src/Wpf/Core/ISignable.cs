/*
 * Implemented by types that are signed through one parameterless Signature call.
 */
namespace CMS.Core {
    public interface ISignable {
        void Signature();
    }
}
