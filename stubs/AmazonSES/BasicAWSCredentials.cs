// Stand-in for Amazon.Runtime.BasicAWSCredentials of the AWS SDK (not served): holds the key pair.
namespace Amazon.Runtime
{
    public class BasicAWSCredentials
    {
        public BasicAWSCredentials(string accessKey, string secretKey)
        {
            AccessKey = accessKey;
            SecretKey = secretKey;
        }

        public string AccessKey { get; private set; }
        public string SecretKey { get; private set; }
    }
}
