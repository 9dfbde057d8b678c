#!/usr/bin/env bash
# 足りないものを入れる: Debian パッケージ（mono, Xvfb, 日本語フォント, PostgreSQL）
set -e
pkgs="mono-complete xvfb xauth fonts-noto-cjk postgresql"
missing=$(for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi
