/*
 * Plain data holder for an item's optional id, name and keyword.
 */
namespace GridTest.Models
{
    public class ItemViewModel
    {
        /// <summary>
        /// Nullable, so an item can have no id.
        /// </summary>
        public int? Id { get; set; }
        public string Name { get; set; }
        public string Keyword { get; set; }
    }
}
