/*
 * Holds four fixed table-name strings as readonly fields set once in the constructor, so every
 * instance carries the same values.
 */
namespace LibApp.Table.Database
{
    public class Name
    {
        public readonly string Company;
        public readonly string Plant;
        public readonly string Department;
        public readonly string Position;
        public Name()
        {
            Company = "man_company";
            Plant = "mat_plant";
            Department = "man_department";
            Position = "man_position";
        }
    }
}
