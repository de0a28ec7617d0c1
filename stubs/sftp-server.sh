#!/bin/sh
# Starts an SSH server with SFTP (Debian's openssh-server) on loopback for the upload test, with a
# user and password made for this run, and lets pscp know its host key beforehand, as Uploder.vb
# gives pscp no way to answer that question. Prints the variables the test reads.
set -e
user=siteupload
password=$(head -c 12 /dev/urandom | od -An -tx1 | tr -d ' \n')
id "$user" >/dev/null 2>&1 || useradd -m "$user"
echo "$user:$password" | chpasswd
mkdir -p /run/sshd /home/$user/www
chown $user /home/$user/www
ssh-keygen -A >/dev/null
pgrep -x sshd >/dev/null || /usr/sbin/sshd -o ListenAddress=127.0.0.1 -o PasswordAuthentication=yes
sleep 1
echo hello > /tmp/sftp-hostkey-probe
echo y | pscp -sftp -l "$user" -pw "$password" /tmp/sftp-hostkey-probe localhost:www/ >/dev/null 2>&1 || true
echo "SITECREATOR_SFTP_USER=$user SITECREATOR_SFTP_PASSWORD=$password SITECREATOR_SFTP_FOLDER=/home/$user/www"
