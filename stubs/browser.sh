#!/bin/sh
# Stand-in for the desktop's web browser: it opens nothing, it only records the address.
# Mono 6.8 hands a web address to no browser; it looks "http://host/path" up as a program
# on PATH (DIR/http://host/path). This makes, in a temporary folder, one such program for the
# site and one for the product page, each printing the address it was started as and appending
# it to the file that BROWSER_LOG names (if set), then runs the given command with both on PATH.
# Use: stubs/browser.sh COMMAND [ARGS...]
tmp=$(mktemp -d)
trap 'rm -rf "$tmp"' EXIT
mkdir -p "$tmp/1/http:" "$tmp/2/http:/www.velraria.example/en/solutions/product"
for f in "$tmp/1/http:/www.velraria.example" "$tmp/2/http:/www.velraria.example/en/solutions/product/auriga"; do
  cat > "$f" <<EOF
#!/bin/sh
url=\${0#$tmp/?/}
echo "browser stand-in opened: \$url"
[ -z "\$BROWSER_LOG" ] || echo "\$url" >> "\$BROWSER_LOG"
EOF
  chmod +x "$f"
done
PATH="$tmp/1:$tmp/2:$PATH" "$@"
