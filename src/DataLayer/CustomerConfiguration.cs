using MasterDetail.Models;
using System.ComponentModel.DataAnnotations.Schema;
using System.Web;


namespace MasterDetail.DataLayer
{
    /// <summary>
    /// Class to config EF code first for Customer
    /// in addition to the mapping through attributes
    /// </summary>
    public class CustomerConfiguration : System.Data.Entity.ModelConfiguration.EntityTypeConfiguration<Models.Customer>
    {
        /// <summary>
        /// Mapping here sits alongside any attributes on Customer; where both set the same column,
        /// this fluent setting wins.
        /// </summary>
        public CustomerConfiguration()
        {
            //system generate ID for new Customer 
            this.Property(c => c.CustomerID)
                .HasDatabaseGeneratedOption(DatabaseGeneratedOption.Identity);

            // VARCHAR holds non-Unicode text, so each limit counts single bytes, e.g. CustomerName
            // fits up to 500 characters.
            this.Property(c => c.CustomerName)
             .IsRequired()
             .HasMaxLength(500)
             .HasColumnType("VARCHAR");

            this.Property(c => c.Phone)
             .IsRequired()
             .HasMaxLength(100)
             .HasColumnType("VARCHAR");

            this.Property(c => c.Address)
             .IsRequired()
             .HasMaxLength(500)
             .HasColumnType("VARCHAR");
        }

    }
}
