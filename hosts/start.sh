#!/bin/bash
# Starts the hosts that InstantCoupon and its tests use, all on this machine:
#  - MariaDB on 127.0.0.1:3306, database ibsg from 001_InstantCoupon/data/server.sql,
#    root@localhost with the password that coupon.vb's connection string names;
#  - OpenSSH on 127.0.0.1:22 (the program's tunnel), root login by password $SSH_ROOT_PASSWORD,
#    in its own mount namespace with a shadow file of its own, so this machine's root
#    password is never changed;
#  - CUPS with a cups-pdf queue "CouponPDF" that prints slips to PDF files in /tmp/cups-pdf;
#  - Mono's LocalMachine registry with the SOFTWARE key that Windows always has (TCRegistry).
# Safe to run again: what already runs is left alone.
SSH_ROOT_PASSWORD=${SSH_ROOT_PASSWORD:-coupontest}
cd "$(dirname "$0")/.."

if ! mysqladmin ping -s 2>/dev/null; then
    mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld
    (mysqld_safe --bind-address=127.0.0.1 >/dev/null 2>&1 &)
    for i in $(seq 30); do mysqladmin ping -s 2>/dev/null && break; sleep 1; done
fi
mysql -uroot < 001_InstantCoupon/data/server.sql
mysql -uroot -e "ALTER USER root@localhost IDENTIFIED VIA unix_socket OR mysql_native_password USING PASSWORD('YOUR_DB_PASSWORD');
  INSERT INTO ibsg.policy (p_name) SELECT '1 Hour' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM ibsg.policy);
  INSERT INTO ibsg.policy (p_name) SELECT '1 Day' FROM DUAL WHERE (SELECT COUNT(*) FROM ibsg.policy) = 1;"

if ! pgrep -f "sshd -f /tmp/coupon-sshd" >/dev/null; then
    ssh-keygen -A >/dev/null
    mkdir -p /run/sshd
    cp /etc/shadow /tmp/coupon-shadow
    hash=$(openssl passwd -6 "$SSH_ROOT_PASSWORD")
    sed -i "s|^root:[^:]*:|root:$hash:|" /tmp/coupon-shadow
    printf '%s\n' "ListenAddress 127.0.0.1" "Port 22" "PermitRootLogin yes" "PasswordAuthentication yes" \
        "KbdInteractiveAuthentication yes" "UsePAM yes" "AllowTcpForwarding yes" > /tmp/coupon-sshd
    unshare -m sh -c "mount --bind /tmp/coupon-shadow /etc/shadow && /usr/sbin/sshd -f /tmp/coupon-sshd"
fi

if ! lpstat -r 2>/dev/null | grep -q "is running"; then
    (cupsd >/dev/null 2>&1)
    for i in $(seq 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
fi
mkdir -p /tmp/cups-pdf && chmod 1777 /tmp/cups-pdf
sed -i -e 's|^#\?Out .*|Out /tmp/cups-pdf|' -e 's|^#\?AnonDirName .*|AnonDirName /tmp/cups-pdf|' /etc/cups/cups-pdf.conf
lpstat -p CouponPDF >/dev/null 2>&1 || lpadmin -p CouponPDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd
csharp -e 'Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE");' >/dev/null
echo "hosts up: MariaDB 127.0.0.1:3306, sshd 127.0.0.1:22 (root / $SSH_ROOT_PASSWORD), CUPS queue CouponPDF -> /tmp/cups-pdf, registry HKLM\\SOFTWARE"
